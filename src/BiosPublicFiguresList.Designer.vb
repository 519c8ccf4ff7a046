<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BiosPublicFiguresList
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CelebNamesDropList = New System.Windows.Forms.ComboBox()
        Me.CelebChoiceBtn = New System.Windows.Forms.Button()
        Me.CelebNamesCancelBtn = New System.Windows.Forms.Button()
        Me.AstroMailTo = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.DRADEREX_Patent2 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AccessibleDescription = "ChooseNameLable"
        Me.Label1.AccessibleName = "ChooseNameLable"
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.NavajoWhite
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(107, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(94, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Choose a name"
        '
        'CelebNamesDropList
        '
        Me.CelebNamesDropList.AccessibleDescription = "CelebNamesDropList.Text=CelebNamesDropList.SelectedItem"
        Me.CelebNamesDropList.AccessibleName = "CelebNamesDropList.Text=CelebNamesDropList.SelectedItem"
        Me.CelebNamesDropList.AccessibleRole = System.Windows.Forms.AccessibleRole.ComboBox
        Me.CelebNamesDropList.BackColor = System.Drawing.Color.AntiqueWhite
        Me.CelebNamesDropList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CelebNamesDropList.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CelebNamesDropList.FormattingEnabled = True
        Me.CelebNamesDropList.Items.AddRange(New Object() {"AARON CHARLES RODGERS - NFL,  DOB:    12/2/1983", "ABU BAKR AL-BAGHDADI,  DOB:    7/28/1971", "AHMAD AL ALIWI ISSA,  DOB:    4/17/1999", "AHMAD Al ISSA Suprmarkt Shooting CO,  DOB:    3/22/2021", "AKAYED ULLAH -NYC BOMBER,  DOB:    3/25/1990", "ALBERT LINCOLN ROKER JR,  DOB:    8/20/1954", "AUDREY ELIZABETH HALE,  DOB:    3/24/1995", "BASHAR AL-ASSAD(SYRIA LEADER,  DOB:    9/11/1965", "BOMBING NASHVILL TN 12252020,  DOB:    12/25/2020", "CHRIS ROCK,  DOB:    2/7/1965", "CLARENCE THOMAS,  DOB:    6/23/1948", "CONDO COLLAPSE Surfside FL,  DOB:    6/24/2021", "DEMI LOVATO Overdose 07242018,  DOB:    7/24/2018", "DEVIN PATRICK KELLEY,  DOB:    2/21/1991", "DIMITRIOS PAGOURTZIS,  DOB:    10/12/2000", "DJ TRUMP SR POTUS 2017,  DOB:    6/14/1946", "DJ Trump Sr POTUS Inauguration,  DOB:    1/20/2017", "DJTs MOB raided Congress,  DOB:    1/6/2021", "DONALD J TRUMP JR,  DOB:    12/31/1977", "EDWARD SCOTT PRUITT,  DOB:    5/9/1968", "EMMANUEL MACRON FR PRES,  DOB:    12/21/1977", "GERALD FISCHMAN KILLED 06282018,  DOB:    11/8/1956", "HARRY PRINCE OF WALES UK,  DOB:    9/15/1984", "HERBERT RAYMOND MCMASTER,  DOB:    7/24/1962", "HOPE CHARLOTTE HICKS,  DOB:    10/21/1988", "IAN DAVID LONG_BAR SHOOTER CA,  DOB:    3/27/1990", "JAMES ALEX FIELDS Jr,  DOB:    4/26/1997", "JAMES BRIEN COMEY JR_FBI Director,  DOB:     12/14/1960", "JAMES EARL RAY,  DOB:    3/10/1928", "JAMES NORMAN MATTIS,  DOB:    9/8/1950", "JAMES ROBERT CRUMBLEY,  DOB:    7/25/1976", "JAMES THOMAS HODGKINSON VA,  DOB:    12/12/1950", "JAMIE C HUNT,  DOB:    7/14/1982", "JARED COREY KUSHNER,  DOB:    1/10/1981", "JARROD WARREN RAMOS MD SHOOTER,  DOB:    12/21/1979", "JENNIFER LYNN CRUMBLEY,  DOB:    4/1/1978", "JOHN F KELLY,  DOB:    5/11/1950", "JOHN SIDNEY MCCAIN III SEN,  DOB:    8/29/1936", "JORDAN LOVE _ PACKERS QB,  DOB:    11/2/1998", "JOSEPH MICHAEL ARPAIO,  DOB:    6/14/1932", "JOSEPH ROBINETTE BIDEN,  DOB:    11/20/1942", "KAMALA DEVI HARRIS D CA,  DOB:    10/20/1964", "KIM JONG UN,  DOB:    1/8/1982", "LAS VEGAS NV,  DOB:    3/16/1911", "LAS VEGAS NV,  DOB:    5/15/1905", "LIAM JOHN NEESON _Actor,  DOB:    6/7/1952", "MAHLON MITCHELL -D WI,  DOB:    2/24/1977", "MANCHESTER ENGLAND,  DOB:    3/29/1853", "MARJORIE TAYLOR GREENE,  DOB:    5/27/1974", "MARK ANTHONY CONDITT_TXBOMBER,  DOB:    6/16/1994", "MEGHAN MARKLE WINDSOR,  DOB:    8/4/1981", "MIAMI FLORIDA,  DOB:    7/28/1896", "MICHAEL D COHEN,  DOB:    8/25/1966", "MICHAEL THOMAS FLYNN,  DOB:    12/1/1958", "MITCH MCCONNELL - R KY,  DOB:    2/20/1942", "NANCY PATRICIA D ALESANDRO PELOSI,  DOB:    3/26/1940", "NASIM NAJAFI AGHDAM_CA SHOOTER,  DOB:    4/5/1979", "NEW YORK STATE USA,  DOB:    4/20/1777", "NEW YORK STOCK EXCHANGE,  DOB:    5/17/1792", "NIKKI HALEY _NIMRATA RANDHAWA,  DOB:    1/20/1972", "NIKOLAS JACOB CRUZ,  DOB:    9/24/1998", "ORPAH GAIL WINFREY,   DOB:    1/29/1954", "PATRICK MAHOMES _ KCCheifsQB,  DOB:    9/17/1995", "POPE FRANCIS,  DOB:    12/17/1936", "QASEM SOLEIMANI GEN IRAN,  DOB:    3/11/1957", "REINHOLD RICHARD PRIEBUS,  DOB:    3/18/1972", "REX WAYNE TILLERSON,  DOB:    3/23/1952", "ROBERT KAINE SCHMIDT-KILLER,  DOB:    6/14/1968", "ROBERT PHILLIPS CORKER Jr,  DOB:    8/24/1952", "ROGER E AILES_FOX NEWS,  DOB:    5/15/1940", "ROY STEWART MOORE,  DOB:    2/11/1947", "RUDOLPH WILLIAM LOUIS GIULIANI,  DOB:    5/28/1944", "SALMAN RAMADAN ABEDI,  DOB:    12/31/1994", "SAYFULLO HABIBULLAEVIC SAIPOV,  DOB:    2/8/1988", "SEBASTIAN LUKACS GORKA,  DOB:    10/22/1970", "SELENA MARIE GOMEZ,  DOB:    7/22/1992", "STEPHEN CRAIG PADDOCK,  DOB:    4/9/1953", "STEPHEN JOSEPH SCALISE R LA,  DOB:    10/6/1965", "STEVEN JOSHUA WIGGINS,  DOB:    12/19/1986", "STOCK MARKET CRASH 10291929,  DOB:    10/29/1929", "TAYLOR D SCHABUSINESS,  DOB:    11/23/1997", "TIMOTHY JERRELL CUNNINGHAM,  DOB:    12/21/1982", "UNITED KINGDOM,  DOB:    1/1/1801", "USA,  DOB:    7/4/1776", "VLADIMIRV PUTIN RUSSIA  DOB:    10/7/1952", "VOLODYMYR ZELENSKYY,  DOB:    1/25/1978", "WENDY WINTERS Killed md 06282018,  DOB:    5/25/1953", "WILL SMITH,  DOB:    9/25/1968", "WILLIAM CLAY MATTHEWS,  DOB:    5/14/1986", "WORLD WIDE WEB,  DOB:    3/12/1989", "XI JINPING _PRESIDENT CHINA,  DOB:    6/15/1953", "YOUTUBE,  DOB:    2/14/2005"})
        Me.CelebNamesDropList.Location = New System.Drawing.Point(37, 27)
        Me.CelebNamesDropList.MaxDropDownItems = 10
        Me.CelebNamesDropList.MaxLength = 25
        Me.CelebNamesDropList.Name = "CelebNamesDropList"
        Me.CelebNamesDropList.Size = New System.Drawing.Size(226, 23)
        Me.CelebNamesDropList.Sorted = True
        Me.CelebNamesDropList.TabIndex = 1
        '
        'CelebChoiceBtn
        '
        Me.CelebChoiceBtn.AccessibleDescription = "CelebChoiceBtn"
        Me.CelebChoiceBtn.AccessibleName = "CelebChoiceBtn"
        Me.CelebChoiceBtn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.CelebChoiceBtn.BackColor = System.Drawing.Color.SeaShell
        Me.CelebChoiceBtn.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.CelebChoiceBtn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CelebChoiceBtn.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CelebChoiceBtn.ForeColor = System.Drawing.Color.Blue
        Me.CelebChoiceBtn.Location = New System.Drawing.Point(37, 91)
        Me.CelebChoiceBtn.Name = "CelebChoiceBtn"
        Me.CelebChoiceBtn.Size = New System.Drawing.Size(117, 29)
        Me.CelebChoiceBtn.TabIndex = 2
        Me.CelebChoiceBtn.Text = "Do Biorhythms"
        Me.CelebChoiceBtn.UseVisualStyleBackColor = False
        '
        'CelebNamesCancelBtn
        '
        Me.CelebNamesCancelBtn.AccessibleDescription = "CelebNamesCancelBtn"
        Me.CelebNamesCancelBtn.AccessibleName = "CelebNamesCancelBtn"
        Me.CelebNamesCancelBtn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.CelebNamesCancelBtn.BackColor = System.Drawing.Color.SeaShell
        Me.CelebNamesCancelBtn.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CelebNamesCancelBtn.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CelebNamesCancelBtn.ForeColor = System.Drawing.Color.Red
        Me.CelebNamesCancelBtn.Location = New System.Drawing.Point(197, 91)
        Me.CelebNamesCancelBtn.Name = "CelebNamesCancelBtn"
        Me.CelebNamesCancelBtn.Size = New System.Drawing.Size(66, 29)
        Me.CelebNamesCancelBtn.TabIndex = 3
        Me.CelebNamesCancelBtn.Tag = ""
        Me.CelebNamesCancelBtn.Text = "Cancel"
        Me.CelebNamesCancelBtn.UseVisualStyleBackColor = False
        '
        'AstroMailTo
        '
        Me.AstroMailTo.AutoSize = True
        Me.AstroMailTo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AstroMailTo.Location = New System.Drawing.Point(7, 53)
        Me.AstroMailTo.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.AstroMailTo.Name = "AstroMailTo"
        Me.AstroMailTo.Size = New System.Drawing.Size(102, 17)
        Me.AstroMailTo.TabIndex = 25
        Me.AstroMailTo.Text = "Comments to:  "
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.SystemColors.Desktop
        Me.TextBox1.Location = New System.Drawing.Point(101, 50)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(184, 23)
        Me.TextBox1.TabIndex = 29
        Me.TextBox1.TabStop = False
        Me.TextBox1.Text = "feedback@biorhythms.example"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        Me.DRADEREX_Patent2.Location = New System.Drawing.Point(37, 74)
        Me.DRADEREX_Patent2.Margin = New System.Windows.Forms.Padding(4)
        Me.DRADEREX_Patent2.Name = "DRADEREX_Patent2"
        Me.DRADEREX_Patent2.ReadOnly = True
        Me.DRADEREX_Patent2.Size = New System.Drawing.Size(227, 15)
        Me.DRADEREX_Patent2.TabIndex = 30
        Me.DRADEREX_Patent2.TabStop = False
        Me.DRADEREX_Patent2.Text = "Patent # US-2018-0060515-A1"
        Me.DRADEREX_Patent2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DRADEREX_Patent2.WordWrap = False
        '
        'BiosPublicFiguresList
        '
        Me.AccessibleDescription = "BiosPublicFiguresList"
        Me.AccessibleName = "BiosPublicFiguresList"
        Me.AccessibleRole = System.Windows.Forms.AccessibleRole.DropList
        Me.AllowDrop = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(298, 132)
        Me.Controls.Add(Me.DRADEREX_Patent2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.AstroMailTo)
        Me.Controls.Add(Me.CelebNamesCancelBtn)
        Me.Controls.Add(Me.CelebChoiceBtn)
        Me.Controls.Add(Me.CelebNamesDropList)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Times New Roman", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "BiosPublicFiguresList"
        Me.Text = "Public figures"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Protected WithEvents CelebChoiceBtn As System.Windows.Forms.Button
    Protected WithEvents CelebNamesCancelBtn As System.Windows.Forms.Button
    Protected WithEvents AstroMailTo As System.Windows.Forms.Label
    Protected WithEvents TextBox1 As System.Windows.Forms.TextBox
    Protected WithEvents DRADEREX_Patent2 As System.Windows.Forms.TextBox
    Protected WithEvents CelebNamesDropList As System.Windows.Forms.ComboBox
End Class
