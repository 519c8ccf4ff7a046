<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DRADEREX_DblYrlyBios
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
        Dim DoubleYrlyCopyright As System.Windows.Forms.TextBox
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DRADEREX_DblYrlyBios))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.DRADEREX_DblYrlyOKbTN = New System.Windows.Forms.Button()
        Me.DRADEREX_DblYrlyCloseBtn = New System.Windows.Forms.Button()
        Me.FrwrdBtnDblYr = New System.Windows.Forms.Button()
        Me.BackBtnDblYr = New System.Windows.Forms.Button()
        Me.DRADEREX_DYBiosDOB2 = New System.Windows.Forms.TextBox()
        Me.DOB_Lbl2 = New System.Windows.Forms.Label()
        Me.DRADEREX_DYBiosIntrpNme2 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DRADEREX_BiosDYIntrpDate = New System.Windows.Forms.TextBox()
        Me.DRADEREX_ProdctLbl = New System.Windows.Forms.Label()
        Me.DRADEREX_DYBiosDOB1 = New System.Windows.Forms.TextBox()
        Me.DOB_Lbl1 = New System.Windows.Forms.Label()
        Me.ForLbl2 = New System.Windows.Forms.Label()
        Me.DRADEREX_DYBiosIntrpNme1 = New System.Windows.Forms.TextBox()
        Me.IntrpDateLbl = New System.Windows.Forms.Label()
        Me.DRADEREX_DYBiosOwnerLbl = New System.Windows.Forms.TextBox()
        Me.DRADEREX_WhoOwner = New System.Windows.Forms.Label()
        Me.DRADEREX_DYBioOthrDateBtn = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PYrComboRate = New System.Windows.Forms.TextBox()
        Me.EYrComboRate = New System.Windows.Forms.TextBox()
        Me.IYrComboRate = New System.Windows.Forms.TextBox()
        Me.TotalYrCompat = New System.Windows.Forms.Label()
        Me.PEIYrTotalRate = New System.Windows.Forms.TextBox()
        Me.YrlyLabl = New System.Windows.Forms.Label()
        Me.DRADEREXBiosPatentNmbrDY = New System.Windows.Forms.TextBox()
        DoubleYrlyCopyright = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DoubleYrlyCopyright
        '
        DoubleYrlyCopyright.AutoCompleteCustomSource.AddRange(New String() {"The biorhythms double yearly graphic idea ", " with percents is a Copyright idea of J K Sample"})
        DoubleYrlyCopyright.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DoubleYrlyCopyright.ForeColor = System.Drawing.Color.Red
        DoubleYrlyCopyright.HideSelection = False
        DoubleYrlyCopyright.Location = New System.Drawing.Point(12, 187)
        DoubleYrlyCopyright.Multiline = True
        DoubleYrlyCopyright.Name = "DoubleYrlyCopyright"
        DoubleYrlyCopyright.ShortcutsEnabled = False
        DoubleYrlyCopyright.Size = New System.Drawing.Size(242, 44)
        DoubleYrlyCopyright.TabIndex = 107
        DoubleYrlyCopyright.TabStop = False
        DoubleYrlyCopyright.Text = "The biorhythms double yearly graphic idea with percents is a Copyright idea of J " & _
    "K Sample"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.DRADEREX_DblYrlyOKbTN, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.DRADEREX_DblYrlyCloseBtn, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(468, 331)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(180, 36)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'DRADEREX_DblYrlyOKbTN
        '
        Me.DRADEREX_DblYrlyOKbTN.AccessibleName = "DRADEREX_DblYrlyOKbTN"
        Me.DRADEREX_DblYrlyOKbTN.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DRADEREX_DblYrlyOKbTN.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DRADEREX_DblYrlyOKbTN.ForeColor = System.Drawing.Color.Blue
        Me.DRADEREX_DblYrlyOKbTN.Location = New System.Drawing.Point(6, 5)
        Me.DRADEREX_DblYrlyOKbTN.Name = "DRADEREX_DblYrlyOKbTN"
        Me.DRADEREX_DblYrlyOKbTN.Size = New System.Drawing.Size(78, 25)
        Me.DRADEREX_DblYrlyOKbTN.TabIndex = 0
        Me.DRADEREX_DblYrlyOKbTN.Text = "OK"
        '
        'DRADEREX_DblYrlyCloseBtn
        '
        Me.DRADEREX_DblYrlyCloseBtn.AccessibleName = "DRADEREX_DblYrlyCloseBtn"
        Me.DRADEREX_DblYrlyCloseBtn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DRADEREX_DblYrlyCloseBtn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DRADEREX_DblYrlyCloseBtn.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.DRADEREX_DblYrlyCloseBtn.ForeColor = System.Drawing.Color.Red
        Me.DRADEREX_DblYrlyCloseBtn.Location = New System.Drawing.Point(96, 5)
        Me.DRADEREX_DblYrlyCloseBtn.Name = "DRADEREX_DblYrlyCloseBtn"
        Me.DRADEREX_DblYrlyCloseBtn.Size = New System.Drawing.Size(78, 25)
        Me.DRADEREX_DblYrlyCloseBtn.TabIndex = 1
        Me.DRADEREX_DblYrlyCloseBtn.Text = "Close"
        '
        'FrwrdBtnDblYr
        '
        Me.FrwrdBtnDblYr.AccessibleName = "FrwrdBtnDblYr"
        Me.FrwrdBtnDblYr.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.FrwrdBtnDblYr.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FrwrdBtnDblYr.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.FrwrdBtnDblYr.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.FrwrdBtnDblYr.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.FrwrdBtnDblYr.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.FrwrdBtnDblYr.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrwrdBtnDblYr.ForeColor = System.Drawing.Color.Blue
        Me.FrwrdBtnDblYr.Location = New System.Drawing.Point(330, 337)
        Me.FrwrdBtnDblYr.Name = "FrwrdBtnDblYr"
        Me.FrwrdBtnDblYr.Size = New System.Drawing.Size(75, 25)
        Me.FrwrdBtnDblYr.TabIndex = 2
        Me.FrwrdBtnDblYr.Text = "Forward"
        Me.FrwrdBtnDblYr.UseVisualStyleBackColor = True
        '
        'BackBtnDblYr
        '
        Me.BackBtnDblYr.AccessibleName = "BackBtnDblYr"
        Me.BackBtnDblYr.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BackBtnDblYr.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackBtnDblYr.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BackBtnDblYr.Font = New System.Drawing.Font("Arial", 9.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BackBtnDblYr.ForeColor = System.Drawing.Color.Blue
        Me.BackBtnDblYr.Location = New System.Drawing.Point(168, 338)
        Me.BackBtnDblYr.Name = "BackBtnDblYr"
        Me.BackBtnDblYr.Size = New System.Drawing.Size(75, 25)
        Me.BackBtnDblYr.TabIndex = 4
        Me.BackBtnDblYr.Text = "Back"
        Me.BackBtnDblYr.UseVisualStyleBackColor = True
        '
        'DRADEREX_DYBiosDOB2
        '
        Me.DRADEREX_DYBiosDOB2.AccessibleName = "DRADEREX_DYBiosDOB2.Text"
        Me.DRADEREX_DYBiosDOB2.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.DRADEREX_DYBiosDOB2.BackColor = System.Drawing.Color.NavajoWhite
        Me.DRADEREX_DYBiosDOB2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREX_DYBiosDOB2.ForeColor = System.Drawing.Color.Black
        Me.DRADEREX_DYBiosDOB2.HideSelection = False
        Me.DRADEREX_DYBiosDOB2.Location = New System.Drawing.Point(528, 306)
        Me.DRADEREX_DYBiosDOB2.MaxLength = 10
        Me.DRADEREX_DYBiosDOB2.Name = "DRADEREX_DYBiosDOB2"
        Me.DRADEREX_DYBiosDOB2.Size = New System.Drawing.Size(73, 21)
        Me.DRADEREX_DYBiosDOB2.TabIndex = 93
        Me.DRADEREX_DYBiosDOB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DOB_Lbl2
        '
        Me.DOB_Lbl2.AccessibleName = "DOB_Lbl2"
        Me.DOB_Lbl2.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.DOB_Lbl2.AutoSize = True
        Me.DOB_Lbl2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DOB_Lbl2.Location = New System.Drawing.Point(476, 308)
        Me.DOB_Lbl2.Name = "DOB_Lbl2"
        Me.DOB_Lbl2.Size = New System.Drawing.Size(40, 15)
        Me.DOB_Lbl2.TabIndex = 92
        Me.DOB_Lbl2.Text = "DOB:"
        '
        'DRADEREX_DYBiosIntrpNme2
        '
        Me.DRADEREX_DYBiosIntrpNme2.AccessibleName = "DRADEREX_DYBiosIntrpNme2.Text"
        Me.DRADEREX_DYBiosIntrpNme2.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.DRADEREX_DYBiosIntrpNme2.BackColor = System.Drawing.Color.NavajoWhite
        Me.DRADEREX_DYBiosIntrpNme2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREX_DYBiosIntrpNme2.HideSelection = False
        Me.DRADEREX_DYBiosIntrpNme2.Location = New System.Drawing.Point(131, 306)
        Me.DRADEREX_DYBiosIntrpNme2.MaxLength = 30
        Me.DRADEREX_DYBiosIntrpNme2.Name = "DRADEREX_DYBiosIntrpNme2"
        Me.DRADEREX_DYBiosIntrpNme2.ReadOnly = True
        Me.DRADEREX_DYBiosIntrpNme2.Size = New System.Drawing.Size(316, 21)
        Me.DRADEREX_DYBiosIntrpNme2.TabIndex = 91
        Me.DRADEREX_DYBiosIntrpNme2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DRADEREX_DYBiosIntrpNme2.WordWrap = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(73, 308)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 15)
        Me.Label1.TabIndex = 90
        Me.Label1.Text = "For #2:"
        '
        'DRADEREX_BiosDYIntrpDate
        '
        Me.DRADEREX_BiosDYIntrpDate.AccessibleName = "DRADEREX_BiosDYIntrpDate.Text"
        Me.DRADEREX_BiosDYIntrpDate.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.DRADEREX_BiosDYIntrpDate.BackColor = System.Drawing.Color.NavajoWhite
        Me.DRADEREX_BiosDYIntrpDate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREX_BiosDYIntrpDate.ForeColor = System.Drawing.Color.Black
        Me.DRADEREX_BiosDYIntrpDate.HideSelection = False
        Me.DRADEREX_BiosDYIntrpDate.Location = New System.Drawing.Point(626, 238)
        Me.DRADEREX_BiosDYIntrpDate.MaxLength = 10
        Me.DRADEREX_BiosDYIntrpDate.Name = "DRADEREX_BiosDYIntrpDate"
        Me.DRADEREX_BiosDYIntrpDate.ReadOnly = True
        Me.DRADEREX_BiosDYIntrpDate.Size = New System.Drawing.Size(86, 21)
        Me.DRADEREX_BiosDYIntrpDate.TabIndex = 87
        Me.DRADEREX_BiosDYIntrpDate.TabStop = False
        Me.DRADEREX_BiosDYIntrpDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DRADEREX_BiosDYIntrpDate.WordWrap = False
        '
        'DRADEREX_ProdctLbl
        '
        Me.DRADEREX_ProdctLbl.AccessibleName = "DRADEREX_ProdctLbl"
        Me.DRADEREX_ProdctLbl.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.DRADEREX_ProdctLbl.AutoSize = True
        Me.DRADEREX_ProdctLbl.ForeColor = System.Drawing.Color.RoyalBlue
        Me.DRADEREX_ProdctLbl.Location = New System.Drawing.Point(160, 155)
        Me.DRADEREX_ProdctLbl.Name = "DRADEREX_ProdctLbl"
        Me.DRADEREX_ProdctLbl.Size = New System.Drawing.Size(441, 14)
        Me.DRADEREX_ProdctLbl.TabIndex = 86
        Me.DRADEREX_ProdctLbl.Text = "This program is a product of Northwind Star Charts an J K Sample"
        '
        'DRADEREX_DYBiosDOB1
        '
        Me.DRADEREX_DYBiosDOB1.AccessibleName = "DRADEREX_DYBiosDOB1.Text"
        Me.DRADEREX_DYBiosDOB1.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.DRADEREX_DYBiosDOB1.BackColor = System.Drawing.Color.NavajoWhite
        Me.DRADEREX_DYBiosDOB1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREX_DYBiosDOB1.ForeColor = System.Drawing.Color.Black
        Me.DRADEREX_DYBiosDOB1.HideSelection = False
        Me.DRADEREX_DYBiosDOB1.Location = New System.Drawing.Point(468, 238)
        Me.DRADEREX_DYBiosDOB1.MaxLength = 10
        Me.DRADEREX_DYBiosDOB1.Name = "DRADEREX_DYBiosDOB1"
        Me.DRADEREX_DYBiosDOB1.ReadOnly = True
        Me.DRADEREX_DYBiosDOB1.Size = New System.Drawing.Size(84, 21)
        Me.DRADEREX_DYBiosDOB1.TabIndex = 88
        Me.DRADEREX_DYBiosDOB1.TabStop = False
        Me.DRADEREX_DYBiosDOB1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DRADEREX_DYBiosDOB1.WordWrap = False
        '
        'DOB_Lbl1
        '
        Me.DOB_Lbl1.AccessibleName = "DOB_Lbl1"
        Me.DOB_Lbl1.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.DOB_Lbl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DOB_Lbl1.ForeColor = System.Drawing.Color.Black
        Me.DOB_Lbl1.Location = New System.Drawing.Point(412, 240)
        Me.DOB_Lbl1.Name = "DOB_Lbl1"
        Me.DOB_Lbl1.Size = New System.Drawing.Size(50, 19)
        Me.DOB_Lbl1.TabIndex = 85
        Me.DOB_Lbl1.Text = "DOB:  "
        '
        'ForLbl2
        '
        Me.ForLbl2.AccessibleName = "ForLbl2"
        Me.ForLbl2.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.ForLbl2.AutoSize = True
        Me.ForLbl2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForLbl2.ForeColor = System.Drawing.Color.Black
        Me.ForLbl2.Location = New System.Drawing.Point(34, 240)
        Me.ForLbl2.Name = "ForLbl2"
        Me.ForLbl2.Size = New System.Drawing.Size(36, 15)
        Me.ForLbl2.TabIndex = 84
        Me.ForLbl2.Text = "For: "
        Me.ForLbl2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DRADEREX_DYBiosIntrpNme1
        '
        Me.DRADEREX_DYBiosIntrpNme1.AccessibleName = "DRADEREX_DYBiosIntrpNme1.Text"
        Me.DRADEREX_DYBiosIntrpNme1.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.DRADEREX_DYBiosIntrpNme1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.DRADEREX_DYBiosIntrpNme1.BackColor = System.Drawing.Color.NavajoWhite
        Me.DRADEREX_DYBiosIntrpNme1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREX_DYBiosIntrpNme1.ForeColor = System.Drawing.Color.Black
        Me.DRADEREX_DYBiosIntrpNme1.HideSelection = False
        Me.DRADEREX_DYBiosIntrpNme1.Location = New System.Drawing.Point(76, 238)
        Me.DRADEREX_DYBiosIntrpNme1.MaxLength = 30
        Me.DRADEREX_DYBiosIntrpNme1.Name = "DRADEREX_DYBiosIntrpNme1"
        Me.DRADEREX_DYBiosIntrpNme1.ReadOnly = True
        Me.DRADEREX_DYBiosIntrpNme1.ShortcutsEnabled = False
        Me.DRADEREX_DYBiosIntrpNme1.Size = New System.Drawing.Size(316, 21)
        Me.DRADEREX_DYBiosIntrpNme1.TabIndex = 83
        Me.DRADEREX_DYBiosIntrpNme1.TabStop = False
        Me.DRADEREX_DYBiosIntrpNme1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DRADEREX_DYBiosIntrpNme1.WordWrap = False
        '
        'IntrpDateLbl
        '
        Me.IntrpDateLbl.AccessibleName = "IntrpDateLbl"
        Me.IntrpDateLbl.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.IntrpDateLbl.ForeColor = System.Drawing.Color.Black
        Me.IntrpDateLbl.Location = New System.Drawing.Point(558, 241)
        Me.IntrpDateLbl.Name = "IntrpDateLbl"
        Me.IntrpDateLbl.Size = New System.Drawing.Size(71, 14)
        Me.IntrpDateLbl.TabIndex = 82
        Me.IntrpDateLbl.Text = "Start date:  "
        '
        'DRADEREX_DYBiosOwnerLbl
        '
        Me.DRADEREX_DYBiosOwnerLbl.AccessibleName = "DRADEREX_DYBiosOwnerLbl.Text"
        Me.DRADEREX_DYBiosOwnerLbl.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.DRADEREX_DYBiosOwnerLbl.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.DRADEREX_DYBiosOwnerLbl.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.DRADEREX_DYBiosOwnerLbl.BackColor = System.Drawing.Color.Linen
        Me.DRADEREX_DYBiosOwnerLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREX_DYBiosOwnerLbl.ForeColor = System.Drawing.Color.Red
        Me.DRADEREX_DYBiosOwnerLbl.Location = New System.Drawing.Point(260, 187)
        Me.DRADEREX_DYBiosOwnerLbl.MaxLength = 40
        Me.DRADEREX_DYBiosOwnerLbl.Name = "DRADEREX_DYBiosOwnerLbl"
        Me.DRADEREX_DYBiosOwnerLbl.ReadOnly = True
        Me.DRADEREX_DYBiosOwnerLbl.ShortcutsEnabled = False
        Me.DRADEREX_DYBiosOwnerLbl.Size = New System.Drawing.Size(275, 20)
        Me.DRADEREX_DYBiosOwnerLbl.TabIndex = 80
        Me.DRADEREX_DYBiosOwnerLbl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DRADEREX_WhoOwner
        '
        Me.DRADEREX_WhoOwner.AccessibleName = "DRADEREX_WhoOwner"
        Me.DRADEREX_WhoOwner.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.DRADEREX_WhoOwner.AutoSize = True
        Me.DRADEREX_WhoOwner.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREX_WhoOwner.ForeColor = System.Drawing.Color.Red
        Me.DRADEREX_WhoOwner.Location = New System.Drawing.Point(203, 169)
        Me.DRADEREX_WhoOwner.Name = "DRADEREX_WhoOwner"
        Me.DRADEREX_WhoOwner.Size = New System.Drawing.Size(385, 15)
        Me.DRADEREX_WhoOwner.TabIndex = 79
        Me.DRADEREX_WhoOwner.Text = "This graphic to be used/printed by and may be sold only by:"
        '
        'DRADEREX_DYBioOthrDateBtn
        '
        Me.DRADEREX_DYBioOthrDateBtn.AccessibleName = "DRADEREX_DYBioOthrDateBtn"
        Me.DRADEREX_DYBioOthrDateBtn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DRADEREX_DYBioOthrDateBtn.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DRADEREX_DYBioOthrDateBtn.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.DRADEREX_DYBioOthrDateBtn.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.DRADEREX_DYBioOthrDateBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DRADEREX_DYBioOthrDateBtn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DRADEREX_DYBioOthrDateBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREX_DYBioOthrDateBtn.ForeColor = System.Drawing.Color.Blue
        Me.DRADEREX_DYBioOthrDateBtn.Location = New System.Drawing.Point(249, 337)
        Me.DRADEREX_DYBioOthrDateBtn.Name = "DRADEREX_DYBioOthrDateBtn"
        Me.DRADEREX_DYBioOthrDateBtn.Size = New System.Drawing.Size(75, 25)
        Me.DRADEREX_DYBioOthrDateBtn.TabIndex = 3
        Me.DRADEREX_DYBioOthrDateBtn.Text = "New Date"
        Me.DRADEREX_DYBioOthrDateBtn.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(260, 213)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(262, 19)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 95
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(260, 282)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(262, 18)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 96
        Me.PictureBox2.TabStop = False
        '
        'PYrComboRate
        '
        Me.PYrComboRate.AccessibleName = "PYrComboRate.Text"
        Me.PYrComboRate.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.PYrComboRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PYrComboRate.Location = New System.Drawing.Point(295, 261)
        Me.PYrComboRate.MaxLength = 5
        Me.PYrComboRate.Name = "PYrComboRate"
        Me.PYrComboRate.Size = New System.Drawing.Size(39, 20)
        Me.PYrComboRate.TabIndex = 97
        Me.PYrComboRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EYrComboRate
        '
        Me.EYrComboRate.AccessibleName = "EYrComboRate.Text"
        Me.EYrComboRate.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.EYrComboRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EYrComboRate.Location = New System.Drawing.Point(386, 261)
        Me.EYrComboRate.MaxLength = 5
        Me.EYrComboRate.Name = "EYrComboRate"
        Me.EYrComboRate.Size = New System.Drawing.Size(39, 20)
        Me.EYrComboRate.TabIndex = 98
        Me.EYrComboRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'IYrComboRate
        '
        Me.IYrComboRate.AccessibleName = "IYrComboRate.Text"
        Me.IYrComboRate.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.IYrComboRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IYrComboRate.Location = New System.Drawing.Point(479, 261)
        Me.IYrComboRate.MaxLength = 5
        Me.IYrComboRate.Name = "IYrComboRate"
        Me.IYrComboRate.Size = New System.Drawing.Size(39, 20)
        Me.IYrComboRate.TabIndex = 99
        Me.IYrComboRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TotalYrCompat
        '
        Me.TotalYrCompat.AccessibleName = "TotalYrCompat.Text"
        Me.TotalYrCompat.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.TotalYrCompat.AutoSize = True
        Me.TotalYrCompat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalYrCompat.Location = New System.Drawing.Point(561, 271)
        Me.TotalYrCompat.Name = "TotalYrCompat"
        Me.TotalYrCompat.Size = New System.Drawing.Size(52, 13)
        Me.TotalYrCompat.TabIndex = 100
        Me.TotalYrCompat.Text = "OverAll %"
        '
        'PEIYrTotalRate
        '
        Me.PEIYrTotalRate.AccessibleName = "PEIYrTotalRate.Text"
        Me.PEIYrTotalRate.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.PEIYrTotalRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PEIYrTotalRate.Location = New System.Drawing.Point(626, 261)
        Me.PEIYrTotalRate.MaxLength = 5
        Me.PEIYrTotalRate.Name = "PEIYrTotalRate"
        Me.PEIYrTotalRate.Size = New System.Drawing.Size(39, 20)
        Me.PEIYrTotalRate.TabIndex = 101
        Me.PEIYrTotalRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'YrlyLabl
        '
        Me.YrlyLabl.AccessibleName = "YrlyLabl.Text"
        Me.YrlyLabl.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.YrlyLabl.AutoSize = True
        Me.YrlyLabl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YrlyLabl.Location = New System.Drawing.Point(671, 268)
        Me.YrlyLabl.Name = "YrlyLabl"
        Me.YrlyLabl.Size = New System.Drawing.Size(36, 13)
        Me.YrlyLabl.TabIndex = 102
        Me.YrlyLabl.Text = "Yearly"
        '
        'DRADEREXBiosPatentNmbrDY
        '
        Me.DRADEREXBiosPatentNmbrDY.AccessibleName = "DRADEREXBiosPatentNmbrDY"
        Me.DRADEREXBiosPatentNmbrDY.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.DRADEREXBiosPatentNmbrDY.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DRADEREXBiosPatentNmbrDY.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREXBiosPatentNmbrDY.Location = New System.Drawing.Point(68, 270)
        Me.DRADEREXBiosPatentNmbrDY.MaxLength = 28
        Me.DRADEREXBiosPatentNmbrDY.Multiline = True
        Me.DRADEREXBiosPatentNmbrDY.Name = "DRADEREXBiosPatentNmbrDY"
        Me.DRADEREXBiosPatentNmbrDY.ReadOnly = True
        Me.DRADEREXBiosPatentNmbrDY.ShortcutsEnabled = False
        Me.DRADEREXBiosPatentNmbrDY.Size = New System.Drawing.Size(175, 30)
        Me.DRADEREXBiosPatentNmbrDY.TabIndex = 106
        Me.DRADEREXBiosPatentNmbrDY.TabStop = False
        Me.DRADEREXBiosPatentNmbrDY.Text = "Patent # US-2018-0060515-A1 for this Biorhythms program"
        '
        'DRADEREX_DblYrlyBios
        '
        Me.AcceptButton = Me.DRADEREX_DblYrlyOKbTN
        Me.AccessibleName = "DRADEREX_DblYrlyBios"
        Me.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.DRADEREX_DblYrlyCloseBtn
        Me.ClientSize = New System.Drawing.Size(759, 372)
        Me.Controls.Add(DoubleYrlyCopyright)
        Me.Controls.Add(Me.DRADEREXBiosPatentNmbrDY)
        Me.Controls.Add(Me.YrlyLabl)
        Me.Controls.Add(Me.PEIYrTotalRate)
        Me.Controls.Add(Me.TotalYrCompat)
        Me.Controls.Add(Me.IYrComboRate)
        Me.Controls.Add(Me.EYrComboRate)
        Me.Controls.Add(Me.PYrComboRate)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.DRADEREX_DYBioOthrDateBtn)
        Me.Controls.Add(Me.FrwrdBtnDblYr)
        Me.Controls.Add(Me.BackBtnDblYr)
        Me.Controls.Add(Me.DRADEREX_DYBiosDOB2)
        Me.Controls.Add(Me.DOB_Lbl2)
        Me.Controls.Add(Me.DRADEREX_DYBiosIntrpNme2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DRADEREX_BiosDYIntrpDate)
        Me.Controls.Add(Me.DRADEREX_ProdctLbl)
        Me.Controls.Add(Me.DRADEREX_DYBiosDOB1)
        Me.Controls.Add(Me.DOB_Lbl1)
        Me.Controls.Add(Me.ForLbl2)
        Me.Controls.Add(Me.DRADEREX_DYBiosIntrpNme1)
        Me.Controls.Add(Me.IntrpDateLbl)
        Me.Controls.Add(Me.DRADEREX_DYBiosOwnerLbl)
        Me.Controls.Add(Me.DRADEREX_WhoOwner)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "DRADEREX_DblYrlyBios"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DRADEREX Double Yearly Biorhythms"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Protected WithEvents DRADEREX_DblYrlyOKbTN As System.Windows.Forms.Button
    Protected WithEvents DRADEREX_DblYrlyCloseBtn As System.Windows.Forms.Button
    Protected WithEvents BackBtnDblYr As System.Windows.Forms.Button
    Protected WithEvents DOB_Lbl2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Protected WithEvents DRADEREX_ProdctLbl As System.Windows.Forms.Label
    Protected WithEvents DOB_Lbl1 As System.Windows.Forms.Label
    Protected WithEvents ForLbl2 As System.Windows.Forms.Label
    Protected WithEvents IntrpDateLbl As System.Windows.Forms.Label
    Protected WithEvents DRADEREX_WhoOwner As System.Windows.Forms.Label
    Protected Friend WithEvents DRADEREX_DYBiosIntrpNme1 As System.Windows.Forms.TextBox
    Protected Friend WithEvents DRADEREX_DYBiosDOB1 As System.Windows.Forms.TextBox
    Protected Friend WithEvents DRADEREX_BiosDYIntrpDate As System.Windows.Forms.TextBox
    Protected Friend WithEvents DRADEREX_DYBiosIntrpNme2 As System.Windows.Forms.TextBox
    Protected Friend WithEvents DRADEREX_DYBiosOwnerLbl As System.Windows.Forms.TextBox
    Protected WithEvents DRADEREX_DYBioOthrDateBtn As System.Windows.Forms.Button
    Protected Friend WithEvents DRADEREX_DYBiosDOB2 As System.Windows.Forms.TextBox
    Protected Friend WithEvents FrwrdBtnDblYr As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Protected Friend WithEvents PYrComboRate As System.Windows.Forms.TextBox
    Protected Friend WithEvents EYrComboRate As System.Windows.Forms.TextBox
    Protected Friend WithEvents IYrComboRate As System.Windows.Forms.TextBox
    Protected WithEvents TotalYrCompat As System.Windows.Forms.Label
    Protected Friend WithEvents PEIYrTotalRate As System.Windows.Forms.TextBox
    Protected WithEvents YrlyLabl As System.Windows.Forms.Label
    Protected WithEvents DRADEREXBiosPatentNmbrDY As System.Windows.Forms.TextBox
End Class
