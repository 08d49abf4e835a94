Partial Class Form4
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.mainMenu1 = New System.Windows.Forms.MainMenu()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.MenuItem2 = New System.Windows.Forms.MenuItem()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.lbl_oberfl = New System.Windows.Forms.Label()
        Me.lbl_ventilation = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.txt_dim1 = New System.Windows.Forms.TextBox()
        Me.txt_dim2 = New System.Windows.Forms.TextBox()
        Me.txt_dim3 = New System.Windows.Forms.TextBox()
        Me.txt_dim4 = New System.Windows.Forms.TextBox()
        Me.txt_dim5 = New System.Windows.Forms.TextBox()
        Me.txt_dim6 = New System.Windows.Forms.TextBox()
        Me.txt_dim7 = New System.Windows.Forms.TextBox()
        Me.txt_dim8 = New System.Windows.Forms.TextBox()
        Me.txt_dim9 = New System.Windows.Forms.TextBox()
        Me.txt_dim10 = New System.Windows.Forms.TextBox()
        Me.txt_dim11 = New System.Windows.Forms.TextBox()
        Me.txt_dim12 = New System.Windows.Forms.TextBox()
        Me.txt_dim13 = New System.Windows.Forms.TextBox()
        Me.txt_dim14 = New System.Windows.Forms.TextBox()
        Me.txt_dim15 = New System.Windows.Forms.TextBox()
        Me.txt_dim16 = New System.Windows.Forms.TextBox()
        Me.txt_dim17 = New System.Windows.Forms.TextBox()
        Me.txt_dim18 = New System.Windows.Forms.TextBox()
        Me.txt_dim19 = New System.Windows.Forms.TextBox()
        Me.txt_dim20 = New System.Windows.Forms.TextBox()
        Me.txt_dim21 = New System.Windows.Forms.TextBox()
        Me.txt_dim22 = New System.Windows.Forms.TextBox()
        Me.txt_dim23 = New System.Windows.Forms.TextBox()
        Me.txt_dim24 = New System.Windows.Forms.TextBox()
        Me.txt_dim25 = New System.Windows.Forms.TextBox()
        Me.txt_dim26 = New System.Windows.Forms.TextBox()
        Me.txt_dim27 = New System.Windows.Forms.TextBox()
        Me.txt_raumtemp = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.chk_ZF = New System.Windows.Forms.CheckBox()
        Me.chk_ZR = New System.Windows.Forms.CheckBox()
        Me.chk_RU = New System.Windows.Forms.CheckBox()
        Me.chk_FU = New System.Windows.Forms.CheckBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.txt_temp1 = New System.Windows.Forms.TextBox()
        Me.txt_temp2 = New System.Windows.Forms.TextBox()
        Me.txt_temp3 = New System.Windows.Forms.TextBox()
        Me.txt_temp4 = New System.Windows.Forms.TextBox()
        Me.txt_temp5 = New System.Windows.Forms.TextBox()
        Me.txt_temp6 = New System.Windows.Forms.TextBox()
        Me.txt_temp7 = New System.Windows.Forms.TextBox()
        Me.txt_temp8 = New System.Windows.Forms.TextBox()
        Me.txt_temp9 = New System.Windows.Forms.TextBox()
        Me.txt_temp10 = New System.Windows.Forms.TextBox()
        Me.txt_temp11 = New System.Windows.Forms.TextBox()
        Me.txt_temp12 = New System.Windows.Forms.TextBox()
        Me.txt_temp13 = New System.Windows.Forms.TextBox()
        Me.txt_temp14 = New System.Windows.Forms.TextBox()
        Me.txt_temp15 = New System.Windows.Forms.TextBox()
        Me.txt_temp16 = New System.Windows.Forms.TextBox()
        Me.txt_temp17 = New System.Windows.Forms.TextBox()
        Me.txt_temp18 = New System.Windows.Forms.TextBox()
        Me.txt_temp19 = New System.Windows.Forms.TextBox()
        Me.txt_temp20 = New System.Windows.Forms.TextBox()
        Me.txt_temp21 = New System.Windows.Forms.TextBox()
        Me.txt_temp22 = New System.Windows.Forms.TextBox()
        Me.txt_temp23 = New System.Windows.Forms.TextBox()
        Me.txt_temp24 = New System.Windows.Forms.TextBox()
        Me.txt_temp27 = New System.Windows.Forms.TextBox()
        Me.txt_temp25 = New System.Windows.Forms.TextBox()
        Me.txt_temp26 = New System.Windows.Forms.TextBox()
        Me.txt_temp28 = New System.Windows.Forms.TextBox()
        Me.txt_temp29 = New System.Windows.Forms.TextBox()
        Me.txt_temp30 = New System.Windows.Forms.TextBox()
        Me.txt_temp31 = New System.Windows.Forms.TextBox()
        Me.txt_temp32 = New System.Windows.Forms.TextBox()
        Me.txt_temp33 = New System.Windows.Forms.TextBox()
        Me.txt_temp34 = New System.Windows.Forms.TextBox()
        Me.txt_temp35 = New System.Windows.Forms.TextBox()
        Me.txt_temp36 = New System.Windows.Forms.TextBox()
        Me.check_temperatur = New System.Windows.Forms.CheckBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'mainMenu1
        '
        Me.mainMenu1.MenuItems.Add(Me.MenuItem1)
        Me.mainMenu1.MenuItems.Add(Me.MenuItem2)
        '
        'MenuItem1
        '
        Me.MenuItem1.Text = "Abbrechen"
        '
        'MenuItem2
        '
        Me.MenuItem2.Text = "OK"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label28)
        Me.Panel1.Controls.Add(Me.lbl_oberfl)
        Me.Panel1.Controls.Add(Me.lbl_ventilation)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(240, 20)
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label28.Location = New System.Drawing.Point(198, 1)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(19, 15)
        Me.Label28.Text = "%"
        '
        'lbl_oberfl
        '
        Me.lbl_oberfl.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_oberfl.Location = New System.Drawing.Point(162, 1)
        Me.lbl_oberfl.Name = "lbl_oberfl"
        Me.lbl_oberfl.Size = New System.Drawing.Size(39, 15)
        Me.lbl_oberfl.Text = "..."
        '
        'lbl_ventilation
        '
        Me.lbl_ventilation.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_ventilation.Location = New System.Drawing.Point(20, 1)
        Me.lbl_ventilation.Name = "lbl_ventilation"
        Me.lbl_ventilation.Size = New System.Drawing.Size(150, 15)
        Me.lbl_ventilation.Text = "Oberflächenverlust"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 20)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(240, 274)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.txt_dim1)
        Me.TabPage1.Controls.Add(Me.txt_dim2)
        Me.TabPage1.Controls.Add(Me.txt_dim3)
        Me.TabPage1.Controls.Add(Me.txt_dim4)
        Me.TabPage1.Controls.Add(Me.txt_dim5)
        Me.TabPage1.Controls.Add(Me.txt_dim6)
        Me.TabPage1.Controls.Add(Me.txt_dim7)
        Me.TabPage1.Controls.Add(Me.txt_dim8)
        Me.TabPage1.Controls.Add(Me.txt_dim9)
        Me.TabPage1.Controls.Add(Me.txt_dim10)
        Me.TabPage1.Controls.Add(Me.txt_dim11)
        Me.TabPage1.Controls.Add(Me.txt_dim12)
        Me.TabPage1.Controls.Add(Me.txt_dim13)
        Me.TabPage1.Controls.Add(Me.txt_dim14)
        Me.TabPage1.Controls.Add(Me.txt_dim15)
        Me.TabPage1.Controls.Add(Me.txt_dim16)
        Me.TabPage1.Controls.Add(Me.txt_dim17)
        Me.TabPage1.Controls.Add(Me.txt_dim18)
        Me.TabPage1.Controls.Add(Me.txt_dim19)
        Me.TabPage1.Controls.Add(Me.txt_dim20)
        Me.TabPage1.Controls.Add(Me.txt_dim21)
        Me.TabPage1.Controls.Add(Me.txt_dim22)
        Me.TabPage1.Controls.Add(Me.txt_dim23)
        Me.TabPage1.Controls.Add(Me.txt_dim24)
        Me.TabPage1.Controls.Add(Me.txt_dim25)
        Me.TabPage1.Controls.Add(Me.txt_dim26)
        Me.TabPage1.Controls.Add(Me.txt_dim27)
        Me.TabPage1.Controls.Add(Me.txt_raumtemp)
        Me.TabPage1.Controls.Add(Me.Label26)
        Me.TabPage1.Controls.Add(Me.chk_ZF)
        Me.TabPage1.Controls.Add(Me.chk_ZR)
        Me.TabPage1.Controls.Add(Me.chk_RU)
        Me.TabPage1.Controls.Add(Me.chk_FU)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Location = New System.Drawing.Point(0, 0)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(240, 251)
        Me.TabPage1.Text = "Flächen"
        '
        'txt_dim1
        '
        Me.txt_dim1.Location = New System.Drawing.Point(78, 12)
        Me.txt_dim1.Name = "txt_dim1"
        Me.txt_dim1.Size = New System.Drawing.Size(48, 21)
        Me.txt_dim1.TabIndex = 98
        '
        'txt_dim2
        '
        Me.txt_dim2.Location = New System.Drawing.Point(132, 12)
        Me.txt_dim2.Name = "txt_dim2"
        Me.txt_dim2.Size = New System.Drawing.Size(48, 21)
        Me.txt_dim2.TabIndex = 97
        '
        'txt_dim3
        '
        Me.txt_dim3.Location = New System.Drawing.Point(185, 12)
        Me.txt_dim3.Name = "txt_dim3"
        Me.txt_dim3.Size = New System.Drawing.Size(48, 21)
        Me.txt_dim3.TabIndex = 96
        '
        'txt_dim4
        '
        Me.txt_dim4.BackColor = System.Drawing.SystemColors.Info
        Me.txt_dim4.Location = New System.Drawing.Point(78, 35)
        Me.txt_dim4.Name = "txt_dim4"
        Me.txt_dim4.Size = New System.Drawing.Size(48, 21)
        Me.txt_dim4.TabIndex = 95
        '
        'txt_dim5
        '
        Me.txt_dim5.BackColor = System.Drawing.SystemColors.Info
        Me.txt_dim5.Location = New System.Drawing.Point(132, 35)
        Me.txt_dim5.Name = "txt_dim5"
        Me.txt_dim5.Size = New System.Drawing.Size(48, 21)
        Me.txt_dim5.TabIndex = 94
        '
        'txt_dim6
        '
        Me.txt_dim6.BackColor = System.Drawing.SystemColors.Info
        Me.txt_dim6.Location = New System.Drawing.Point(185, 35)
        Me.txt_dim6.Name = "txt_dim6"
        Me.txt_dim6.Size = New System.Drawing.Size(48, 21)
        Me.txt_dim6.TabIndex = 93
        '
        'txt_dim7
        '
        Me.txt_dim7.Location = New System.Drawing.Point(78, 61)
        Me.txt_dim7.Name = "txt_dim7"
        Me.txt_dim7.Size = New System.Drawing.Size(48, 21)
        Me.txt_dim7.TabIndex = 92
        '
        'txt_dim8
        '
        Me.txt_dim8.Location = New System.Drawing.Point(132, 61)
        Me.txt_dim8.Name = "txt_dim8"
        Me.txt_dim8.Size = New System.Drawing.Size(48, 21)
        Me.txt_dim8.TabIndex = 91
        '
        'txt_dim9
        '
        Me.txt_dim9.Location = New System.Drawing.Point(185, 61)
        Me.txt_dim9.Name = "txt_dim9"
        Me.txt_dim9.Size = New System.Drawing.Size(48, 21)
        Me.txt_dim9.TabIndex = 90
        '
        'txt_dim10
        '
        Me.txt_dim10.BackColor = System.Drawing.SystemColors.Info
        Me.txt_dim10.Location = New System.Drawing.Point(78, 84)
        Me.txt_dim10.Name = "txt_dim10"
        Me.txt_dim10.Size = New System.Drawing.Size(48, 21)
        Me.txt_dim10.TabIndex = 89
        Me.txt_dim10.Visible = False
        '
        'txt_dim11
        '
        Me.txt_dim11.BackColor = System.Drawing.SystemColors.Info
        Me.txt_dim11.Location = New System.Drawing.Point(132, 84)
        Me.txt_dim11.Name = "txt_dim11"
        Me.txt_dim11.Size = New System.Drawing.Size(48, 21)
        Me.txt_dim11.TabIndex = 88
        Me.txt_dim11.Visible = False
        '
        'txt_dim12
        '
        Me.txt_dim12.BackColor = System.Drawing.SystemColors.Info
        Me.txt_dim12.Location = New System.Drawing.Point(185, 84)
        Me.txt_dim12.Name = "txt_dim12"
        Me.txt_dim12.Size = New System.Drawing.Size(48, 21)
        Me.txt_dim12.TabIndex = 87
        Me.txt_dim12.Visible = False
        '
        'txt_dim13
        '
        Me.txt_dim13.Location = New System.Drawing.Point(78, 110)
        Me.txt_dim13.Name = "txt_dim13"
        Me.txt_dim13.Size = New System.Drawing.Size(48, 21)
        Me.txt_dim13.TabIndex = 86
        '
        'txt_dim14
        '
        Me.txt_dim14.Location = New System.Drawing.Point(132, 110)
        Me.txt_dim14.Name = "txt_dim14"
        Me.txt_dim14.Size = New System.Drawing.Size(48, 21)
        Me.txt_dim14.TabIndex = 85
        '
        'txt_dim15
        '
        Me.txt_dim15.Location = New System.Drawing.Point(185, 110)
        Me.txt_dim15.Name = "txt_dim15"
        Me.txt_dim15.Size = New System.Drawing.Size(48, 21)
        Me.txt_dim15.TabIndex = 84
        '
        'txt_dim16
        '
        Me.txt_dim16.BackColor = System.Drawing.SystemColors.Info
        Me.txt_dim16.Location = New System.Drawing.Point(78, 133)
        Me.txt_dim16.Name = "txt_dim16"
        Me.txt_dim16.Size = New System.Drawing.Size(48, 21)
        Me.txt_dim16.TabIndex = 83
        Me.txt_dim16.Visible = False
        '
        'txt_dim17
        '
        Me.txt_dim17.BackColor = System.Drawing.SystemColors.Info
        Me.txt_dim17.Location = New System.Drawing.Point(132, 133)
        Me.txt_dim17.Name = "txt_dim17"
        Me.txt_dim17.Size = New System.Drawing.Size(48, 21)
        Me.txt_dim17.TabIndex = 82
        Me.txt_dim17.Visible = False
        '
        'txt_dim18
        '
        Me.txt_dim18.BackColor = System.Drawing.SystemColors.Info
        Me.txt_dim18.Location = New System.Drawing.Point(185, 133)
        Me.txt_dim18.Name = "txt_dim18"
        Me.txt_dim18.Size = New System.Drawing.Size(48, 21)
        Me.txt_dim18.TabIndex = 81
        Me.txt_dim18.Visible = False
        '
        'txt_dim19
        '
        Me.txt_dim19.Location = New System.Drawing.Point(78, 159)
        Me.txt_dim19.Name = "txt_dim19"
        Me.txt_dim19.Size = New System.Drawing.Size(48, 21)
        Me.txt_dim19.TabIndex = 80
        '
        'txt_dim20
        '
        Me.txt_dim20.Location = New System.Drawing.Point(132, 159)
        Me.txt_dim20.Name = "txt_dim20"
        Me.txt_dim20.Size = New System.Drawing.Size(48, 21)
        Me.txt_dim20.TabIndex = 79
        '
        'txt_dim21
        '
        Me.txt_dim21.Location = New System.Drawing.Point(185, 159)
        Me.txt_dim21.Name = "txt_dim21"
        Me.txt_dim21.Size = New System.Drawing.Size(48, 21)
        Me.txt_dim21.TabIndex = 78
        '
        'txt_dim22
        '
        Me.txt_dim22.BackColor = System.Drawing.Color.GreenYellow
        Me.txt_dim22.Location = New System.Drawing.Point(78, 182)
        Me.txt_dim22.Name = "txt_dim22"
        Me.txt_dim22.Size = New System.Drawing.Size(48, 21)
        Me.txt_dim22.TabIndex = 77
        Me.txt_dim22.Visible = False
        '
        'txt_dim23
        '
        Me.txt_dim23.BackColor = System.Drawing.Color.GreenYellow
        Me.txt_dim23.Location = New System.Drawing.Point(132, 182)
        Me.txt_dim23.Name = "txt_dim23"
        Me.txt_dim23.Size = New System.Drawing.Size(48, 21)
        Me.txt_dim23.TabIndex = 76
        Me.txt_dim23.Visible = False
        '
        'txt_dim24
        '
        Me.txt_dim24.BackColor = System.Drawing.Color.GreenYellow
        Me.txt_dim24.Location = New System.Drawing.Point(185, 182)
        Me.txt_dim24.Name = "txt_dim24"
        Me.txt_dim24.Size = New System.Drawing.Size(48, 21)
        Me.txt_dim24.TabIndex = 75
        Me.txt_dim24.Visible = False
        '
        'txt_dim25
        '
        Me.txt_dim25.BackColor = System.Drawing.Color.GreenYellow
        Me.txt_dim25.Location = New System.Drawing.Point(78, 208)
        Me.txt_dim25.Name = "txt_dim25"
        Me.txt_dim25.Size = New System.Drawing.Size(48, 21)
        Me.txt_dim25.TabIndex = 74
        Me.txt_dim25.Visible = False
        '
        'txt_dim26
        '
        Me.txt_dim26.BackColor = System.Drawing.Color.GreenYellow
        Me.txt_dim26.Location = New System.Drawing.Point(132, 208)
        Me.txt_dim26.Name = "txt_dim26"
        Me.txt_dim26.Size = New System.Drawing.Size(48, 21)
        Me.txt_dim26.TabIndex = 73
        Me.txt_dim26.Visible = False
        '
        'txt_dim27
        '
        Me.txt_dim27.BackColor = System.Drawing.Color.GreenYellow
        Me.txt_dim27.Location = New System.Drawing.Point(185, 208)
        Me.txt_dim27.Name = "txt_dim27"
        Me.txt_dim27.Size = New System.Drawing.Size(48, 21)
        Me.txt_dim27.TabIndex = 72
        Me.txt_dim27.Visible = False
        '
        'txt_raumtemp
        '
        Me.txt_raumtemp.Location = New System.Drawing.Point(185, 230)
        Me.txt_raumtemp.Name = "txt_raumtemp"
        Me.txt_raumtemp.Size = New System.Drawing.Size(48, 21)
        Me.txt_raumtemp.TabIndex = 58
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label26.Location = New System.Drawing.Point(125, 232)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(60, 13)
        Me.Label26.Text = "Raumtemp."
        '
        'chk_ZF
        '
        Me.chk_ZF.BackColor = System.Drawing.Color.GreenYellow
        Me.chk_ZF.Location = New System.Drawing.Point(6, 219)
        Me.chk_ZF.Name = "chk_ZF"
        Me.chk_ZF.Size = New System.Drawing.Size(19, 15)
        Me.chk_ZF.TabIndex = 53
        '
        'chk_ZR
        '
        Me.chk_ZR.BackColor = System.Drawing.Color.GreenYellow
        Me.chk_ZR.Location = New System.Drawing.Point(6, 193)
        Me.chk_ZR.Name = "chk_ZR"
        Me.chk_ZR.Size = New System.Drawing.Size(19, 15)
        Me.chk_ZR.TabIndex = 52
        '
        'chk_RU
        '
        Me.chk_RU.BackColor = System.Drawing.SystemColors.Info
        Me.chk_RU.Location = New System.Drawing.Point(5, 144)
        Me.chk_RU.Name = "chk_RU"
        Me.chk_RU.Size = New System.Drawing.Size(19, 15)
        Me.chk_RU.TabIndex = 51
        '
        'chk_FU
        '
        Me.chk_FU.BackColor = System.Drawing.SystemColors.Info
        Me.chk_FU.Location = New System.Drawing.Point(5, 95)
        Me.chk_FU.Name = "chk_FU"
        Me.chk_FU.Size = New System.Drawing.Size(19, 15)
        Me.chk_FU.TabIndex = 50
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label12.Location = New System.Drawing.Point(181, -2)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(62, 14)
        Me.Label12.Text = "Fläche (m²)"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label11.Location = New System.Drawing.Point(126, -2)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(54, 14)
        Me.Label11.Text = "Breite (m)"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label10.Location = New System.Drawing.Point(69, -2)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(54, 14)
        Me.Label10.Text = "Länge (m)"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.GreenYellow
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label9.Location = New System.Drawing.Point(5, 208)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(228, 21)
        Me.Label9.Text = "Zusatz Front"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.GreenYellow
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label8.Location = New System.Drawing.Point(5, 182)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(228, 21)
        Me.Label8.Text = "Zusatz Rück."
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label7.Location = New System.Drawing.Point(5, 158)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(54, 21)
        Me.Label7.Text = "Deckel"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Info
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label6.Location = New System.Drawing.Point(3, 133)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(228, 21)
        Me.Label6.Text = "Rücks. unten"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label5.Location = New System.Drawing.Point(3, 113)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(63, 16)
        Me.Label5.Text = "Rücks. oben"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Info
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label4.Location = New System.Drawing.Point(3, 84)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(230, 21)
        Me.Label4.Text = "Front unten"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label3.Location = New System.Drawing.Point(3, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(61, 15)
        Me.Label3.Text = "Front oben"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Info
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label2.Location = New System.Drawing.Point(3, 35)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(230, 21)
        Me.Label2.Text = "Seite rechts"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label1.Location = New System.Drawing.Point(5, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(54, 13)
        Me.Label1.Text = "Seite links"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.txt_temp1)
        Me.TabPage2.Controls.Add(Me.txt_temp2)
        Me.TabPage2.Controls.Add(Me.txt_temp3)
        Me.TabPage2.Controls.Add(Me.txt_temp4)
        Me.TabPage2.Controls.Add(Me.txt_temp5)
        Me.TabPage2.Controls.Add(Me.txt_temp6)
        Me.TabPage2.Controls.Add(Me.txt_temp7)
        Me.TabPage2.Controls.Add(Me.txt_temp8)
        Me.TabPage2.Controls.Add(Me.txt_temp9)
        Me.TabPage2.Controls.Add(Me.txt_temp10)
        Me.TabPage2.Controls.Add(Me.txt_temp11)
        Me.TabPage2.Controls.Add(Me.txt_temp12)
        Me.TabPage2.Controls.Add(Me.txt_temp13)
        Me.TabPage2.Controls.Add(Me.txt_temp14)
        Me.TabPage2.Controls.Add(Me.txt_temp15)
        Me.TabPage2.Controls.Add(Me.txt_temp16)
        Me.TabPage2.Controls.Add(Me.txt_temp17)
        Me.TabPage2.Controls.Add(Me.txt_temp18)
        Me.TabPage2.Controls.Add(Me.txt_temp19)
        Me.TabPage2.Controls.Add(Me.txt_temp20)
        Me.TabPage2.Controls.Add(Me.txt_temp21)
        Me.TabPage2.Controls.Add(Me.txt_temp22)
        Me.TabPage2.Controls.Add(Me.txt_temp23)
        Me.TabPage2.Controls.Add(Me.txt_temp24)
        Me.TabPage2.Controls.Add(Me.txt_temp27)
        Me.TabPage2.Controls.Add(Me.txt_temp25)
        Me.TabPage2.Controls.Add(Me.txt_temp26)
        Me.TabPage2.Controls.Add(Me.txt_temp28)
        Me.TabPage2.Controls.Add(Me.txt_temp29)
        Me.TabPage2.Controls.Add(Me.txt_temp30)
        Me.TabPage2.Controls.Add(Me.txt_temp31)
        Me.TabPage2.Controls.Add(Me.txt_temp32)
        Me.TabPage2.Controls.Add(Me.txt_temp33)
        Me.TabPage2.Controls.Add(Me.txt_temp34)
        Me.TabPage2.Controls.Add(Me.txt_temp35)
        Me.TabPage2.Controls.Add(Me.txt_temp36)
        Me.TabPage2.Controls.Add(Me.check_temperatur)
        Me.TabPage2.Controls.Add(Me.Label23)
        Me.TabPage2.Controls.Add(Me.Label24)
        Me.TabPage2.Controls.Add(Me.Label25)
        Me.TabPage2.Controls.Add(Me.Label20)
        Me.TabPage2.Controls.Add(Me.Label21)
        Me.TabPage2.Controls.Add(Me.Label22)
        Me.TabPage2.Controls.Add(Me.Label19)
        Me.TabPage2.Controls.Add(Me.Label18)
        Me.TabPage2.Controls.Add(Me.Label17)
        Me.TabPage2.Controls.Add(Me.Label16)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.Label14)
        Me.TabPage2.Controls.Add(Me.Label15)
        Me.TabPage2.Location = New System.Drawing.Point(0, 0)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(232, 248)
        Me.TabPage2.Text = "Temperaturen"
        '
        'txt_temp1
        '
        Me.txt_temp1.Location = New System.Drawing.Point(29, 34)
        Me.txt_temp1.Name = "txt_temp1"
        Me.txt_temp1.Size = New System.Drawing.Size(48, 21)
        Me.txt_temp1.TabIndex = 297
        Me.txt_temp1.Visible = False
        '
        'txt_temp2
        '
        Me.txt_temp2.Location = New System.Drawing.Point(80, 34)
        Me.txt_temp2.Name = "txt_temp2"
        Me.txt_temp2.Size = New System.Drawing.Size(48, 21)
        Me.txt_temp2.TabIndex = 296
        Me.txt_temp2.Visible = False
        '
        'txt_temp3
        '
        Me.txt_temp3.Location = New System.Drawing.Point(131, 34)
        Me.txt_temp3.Name = "txt_temp3"
        Me.txt_temp3.Size = New System.Drawing.Size(48, 21)
        Me.txt_temp3.TabIndex = 295
        Me.txt_temp3.Visible = False
        '
        'txt_temp4
        '
        Me.txt_temp4.Location = New System.Drawing.Point(185, 34)
        Me.txt_temp4.Name = "txt_temp4"
        Me.txt_temp4.Size = New System.Drawing.Size(48, 21)
        Me.txt_temp4.TabIndex = 294
        '
        'txt_temp5
        '
        Me.txt_temp5.BackColor = System.Drawing.SystemColors.Info
        Me.txt_temp5.Location = New System.Drawing.Point(29, 57)
        Me.txt_temp5.Name = "txt_temp5"
        Me.txt_temp5.Size = New System.Drawing.Size(48, 21)
        Me.txt_temp5.TabIndex = 293
        Me.txt_temp5.Visible = False
        '
        'txt_temp6
        '
        Me.txt_temp6.BackColor = System.Drawing.SystemColors.Info
        Me.txt_temp6.Location = New System.Drawing.Point(80, 57)
        Me.txt_temp6.Name = "txt_temp6"
        Me.txt_temp6.Size = New System.Drawing.Size(48, 21)
        Me.txt_temp6.TabIndex = 292
        Me.txt_temp6.Visible = False
        '
        'txt_temp7
        '
        Me.txt_temp7.BackColor = System.Drawing.SystemColors.Info
        Me.txt_temp7.Location = New System.Drawing.Point(131, 57)
        Me.txt_temp7.Name = "txt_temp7"
        Me.txt_temp7.Size = New System.Drawing.Size(48, 21)
        Me.txt_temp7.TabIndex = 291
        Me.txt_temp7.Visible = False
        '
        'txt_temp8
        '
        Me.txt_temp8.BackColor = System.Drawing.SystemColors.Info
        Me.txt_temp8.Location = New System.Drawing.Point(185, 57)
        Me.txt_temp8.Name = "txt_temp8"
        Me.txt_temp8.Size = New System.Drawing.Size(48, 21)
        Me.txt_temp8.TabIndex = 290
        '
        'txt_temp9
        '
        Me.txt_temp9.Location = New System.Drawing.Point(29, 80)
        Me.txt_temp9.Name = "txt_temp9"
        Me.txt_temp9.Size = New System.Drawing.Size(48, 21)
        Me.txt_temp9.TabIndex = 289
        Me.txt_temp9.Visible = False
        '
        'txt_temp10
        '
        Me.txt_temp10.Location = New System.Drawing.Point(80, 80)
        Me.txt_temp10.Name = "txt_temp10"
        Me.txt_temp10.Size = New System.Drawing.Size(48, 21)
        Me.txt_temp10.TabIndex = 288
        Me.txt_temp10.Visible = False
        '
        'txt_temp11
        '
        Me.txt_temp11.Location = New System.Drawing.Point(131, 80)
        Me.txt_temp11.Name = "txt_temp11"
        Me.txt_temp11.Size = New System.Drawing.Size(48, 21)
        Me.txt_temp11.TabIndex = 287
        Me.txt_temp11.Visible = False
        '
        'txt_temp12
        '
        Me.txt_temp12.Location = New System.Drawing.Point(185, 80)
        Me.txt_temp12.Name = "txt_temp12"
        Me.txt_temp12.Size = New System.Drawing.Size(48, 21)
        Me.txt_temp12.TabIndex = 286
        '
        'txt_temp13
        '
        Me.txt_temp13.BackColor = System.Drawing.SystemColors.Info
        Me.txt_temp13.Location = New System.Drawing.Point(29, 103)
        Me.txt_temp13.Name = "txt_temp13"
        Me.txt_temp13.Size = New System.Drawing.Size(48, 21)
        Me.txt_temp13.TabIndex = 285
        Me.txt_temp13.Visible = False
        '
        'txt_temp14
        '
        Me.txt_temp14.BackColor = System.Drawing.SystemColors.Info
        Me.txt_temp14.Location = New System.Drawing.Point(80, 103)
        Me.txt_temp14.Name = "txt_temp14"
        Me.txt_temp14.Size = New System.Drawing.Size(48, 21)
        Me.txt_temp14.TabIndex = 284
        Me.txt_temp14.Visible = False
        '
        'txt_temp15
        '
        Me.txt_temp15.BackColor = System.Drawing.SystemColors.Info
        Me.txt_temp15.Location = New System.Drawing.Point(131, 103)
        Me.txt_temp15.Name = "txt_temp15"
        Me.txt_temp15.Size = New System.Drawing.Size(48, 21)
        Me.txt_temp15.TabIndex = 270
        Me.txt_temp15.Visible = False
        '
        'txt_temp16
        '
        Me.txt_temp16.BackColor = System.Drawing.SystemColors.Info
        Me.txt_temp16.Location = New System.Drawing.Point(185, 103)
        Me.txt_temp16.Name = "txt_temp16"
        Me.txt_temp16.Size = New System.Drawing.Size(48, 21)
        Me.txt_temp16.TabIndex = 269
        Me.txt_temp16.Visible = False
        '
        'txt_temp17
        '
        Me.txt_temp17.Location = New System.Drawing.Point(29, 129)
        Me.txt_temp17.Name = "txt_temp17"
        Me.txt_temp17.Size = New System.Drawing.Size(48, 21)
        Me.txt_temp17.TabIndex = 268
        Me.txt_temp17.Visible = False
        '
        'txt_temp18
        '
        Me.txt_temp18.Location = New System.Drawing.Point(80, 129)
        Me.txt_temp18.Name = "txt_temp18"
        Me.txt_temp18.Size = New System.Drawing.Size(48, 21)
        Me.txt_temp18.TabIndex = 267
        Me.txt_temp18.Visible = False
        '
        'txt_temp19
        '
        Me.txt_temp19.Location = New System.Drawing.Point(131, 129)
        Me.txt_temp19.Name = "txt_temp19"
        Me.txt_temp19.Size = New System.Drawing.Size(48, 21)
        Me.txt_temp19.TabIndex = 266
        Me.txt_temp19.Visible = False
        '
        'txt_temp20
        '
        Me.txt_temp20.Location = New System.Drawing.Point(185, 129)
        Me.txt_temp20.Name = "txt_temp20"
        Me.txt_temp20.Size = New System.Drawing.Size(48, 21)
        Me.txt_temp20.TabIndex = 265
        '
        'txt_temp21
        '
        Me.txt_temp21.BackColor = System.Drawing.SystemColors.Info
        Me.txt_temp21.Location = New System.Drawing.Point(29, 152)
        Me.txt_temp21.Name = "txt_temp21"
        Me.txt_temp21.Size = New System.Drawing.Size(48, 21)
        Me.txt_temp21.TabIndex = 264
        Me.txt_temp21.Visible = False
        '
        'txt_temp22
        '
        Me.txt_temp22.BackColor = System.Drawing.SystemColors.Info
        Me.txt_temp22.Location = New System.Drawing.Point(80, 152)
        Me.txt_temp22.Name = "txt_temp22"
        Me.txt_temp22.Size = New System.Drawing.Size(48, 21)
        Me.txt_temp22.TabIndex = 263
        Me.txt_temp22.Visible = False
        '
        'txt_temp23
        '
        Me.txt_temp23.BackColor = System.Drawing.SystemColors.Info
        Me.txt_temp23.Location = New System.Drawing.Point(131, 152)
        Me.txt_temp23.Name = "txt_temp23"
        Me.txt_temp23.Size = New System.Drawing.Size(48, 21)
        Me.txt_temp23.TabIndex = 262
        Me.txt_temp23.Visible = False
        '
        'txt_temp24
        '
        Me.txt_temp24.BackColor = System.Drawing.SystemColors.Info
        Me.txt_temp24.Location = New System.Drawing.Point(185, 152)
        Me.txt_temp24.Name = "txt_temp24"
        Me.txt_temp24.Size = New System.Drawing.Size(48, 21)
        Me.txt_temp24.TabIndex = 261
        Me.txt_temp24.Visible = False
        '
        'txt_temp27
        '
        Me.txt_temp27.Location = New System.Drawing.Point(29, 178)
        Me.txt_temp27.Name = "txt_temp27"
        Me.txt_temp27.Size = New System.Drawing.Size(48, 21)
        Me.txt_temp27.TabIndex = 260
        Me.txt_temp27.Visible = False
        '
        'txt_temp25
        '
        Me.txt_temp25.Location = New System.Drawing.Point(80, 178)
        Me.txt_temp25.Name = "txt_temp25"
        Me.txt_temp25.Size = New System.Drawing.Size(48, 21)
        Me.txt_temp25.TabIndex = 259
        Me.txt_temp25.Visible = False
        '
        'txt_temp26
        '
        Me.txt_temp26.Location = New System.Drawing.Point(131, 178)
        Me.txt_temp26.Name = "txt_temp26"
        Me.txt_temp26.Size = New System.Drawing.Size(48, 21)
        Me.txt_temp26.TabIndex = 258
        Me.txt_temp26.Visible = False
        '
        'txt_temp28
        '
        Me.txt_temp28.Location = New System.Drawing.Point(185, 178)
        Me.txt_temp28.Name = "txt_temp28"
        Me.txt_temp28.Size = New System.Drawing.Size(48, 21)
        Me.txt_temp28.TabIndex = 257
        '
        'txt_temp29
        '
        Me.txt_temp29.BackColor = System.Drawing.Color.GreenYellow
        Me.txt_temp29.Location = New System.Drawing.Point(29, 204)
        Me.txt_temp29.Name = "txt_temp29"
        Me.txt_temp29.Size = New System.Drawing.Size(48, 21)
        Me.txt_temp29.TabIndex = 256
        Me.txt_temp29.Visible = False
        '
        'txt_temp30
        '
        Me.txt_temp30.BackColor = System.Drawing.Color.GreenYellow
        Me.txt_temp30.Location = New System.Drawing.Point(80, 204)
        Me.txt_temp30.Name = "txt_temp30"
        Me.txt_temp30.Size = New System.Drawing.Size(48, 21)
        Me.txt_temp30.TabIndex = 255
        Me.txt_temp30.Visible = False
        '
        'txt_temp31
        '
        Me.txt_temp31.BackColor = System.Drawing.Color.GreenYellow
        Me.txt_temp31.Location = New System.Drawing.Point(131, 204)
        Me.txt_temp31.Name = "txt_temp31"
        Me.txt_temp31.Size = New System.Drawing.Size(48, 21)
        Me.txt_temp31.TabIndex = 254
        Me.txt_temp31.Visible = False
        '
        'txt_temp32
        '
        Me.txt_temp32.BackColor = System.Drawing.Color.GreenYellow
        Me.txt_temp32.Location = New System.Drawing.Point(186, 204)
        Me.txt_temp32.Name = "txt_temp32"
        Me.txt_temp32.Size = New System.Drawing.Size(48, 21)
        Me.txt_temp32.TabIndex = 253
        Me.txt_temp32.Visible = False
        '
        'txt_temp33
        '
        Me.txt_temp33.BackColor = System.Drawing.Color.GreenYellow
        Me.txt_temp33.Location = New System.Drawing.Point(29, 230)
        Me.txt_temp33.Name = "txt_temp33"
        Me.txt_temp33.Size = New System.Drawing.Size(48, 21)
        Me.txt_temp33.TabIndex = 239
        Me.txt_temp33.Visible = False
        '
        'txt_temp34
        '
        Me.txt_temp34.BackColor = System.Drawing.Color.GreenYellow
        Me.txt_temp34.Location = New System.Drawing.Point(80, 230)
        Me.txt_temp34.Name = "txt_temp34"
        Me.txt_temp34.Size = New System.Drawing.Size(48, 21)
        Me.txt_temp34.TabIndex = 238
        Me.txt_temp34.Visible = False
        '
        'txt_temp35
        '
        Me.txt_temp35.BackColor = System.Drawing.Color.GreenYellow
        Me.txt_temp35.Location = New System.Drawing.Point(131, 230)
        Me.txt_temp35.Name = "txt_temp35"
        Me.txt_temp35.Size = New System.Drawing.Size(48, 21)
        Me.txt_temp35.TabIndex = 237
        Me.txt_temp35.Visible = False
        '
        'txt_temp36
        '
        Me.txt_temp36.BackColor = System.Drawing.Color.GreenYellow
        Me.txt_temp36.Location = New System.Drawing.Point(186, 230)
        Me.txt_temp36.Name = "txt_temp36"
        Me.txt_temp36.Size = New System.Drawing.Size(48, 21)
        Me.txt_temp36.TabIndex = 236
        Me.txt_temp36.Visible = False
        '
        'check_temperatur
        '
        Me.check_temperatur.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.check_temperatur.Location = New System.Drawing.Point(1, 2)
        Me.check_temperatur.Name = "check_temperatur"
        Me.check_temperatur.Size = New System.Drawing.Size(178, 15)
        Me.check_temperatur.TabIndex = 70
        Me.check_temperatur.Text = "erw. Temperatureingaben"
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.GreenYellow
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label23.Location = New System.Drawing.Point(3, 230)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(231, 21)
        Me.Label23.Text = "Z-F"
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.GreenYellow
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label24.Location = New System.Drawing.Point(3, 204)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(231, 21)
        Me.Label24.Text = "Z-R"
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label25.Location = New System.Drawing.Point(3, 183)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(20, 14)
        Me.Label25.Text = "D"
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.SystemColors.Info
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label20.Location = New System.Drawing.Point(3, 152)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(230, 21)
        Me.Label20.Text = "R-U"
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label21.Location = New System.Drawing.Point(3, 133)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(23, 14)
        Me.Label21.Text = "R-O"
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.SystemColors.Info
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label22.Location = New System.Drawing.Point(3, 103)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(230, 21)
        Me.Label22.Text = "F-U"
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label19.Location = New System.Drawing.Point(3, 83)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(22, 14)
        Me.Label19.Text = "F-O"
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.SystemColors.Info
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label18.Location = New System.Drawing.Point(3, 57)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(230, 21)
        Me.Label18.Text = "S-R"
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label17.Location = New System.Drawing.Point(3, 37)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(20, 14)
        Me.Label17.Text = "S-L"
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label16.Location = New System.Drawing.Point(186, 8)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(52, 24)
        Me.Label16.Text = "Temp. mittel(°C)"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label13.Location = New System.Drawing.Point(129, 19)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(58, 14)
        Me.Label13.Text = "Temp3(°C)"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label14.Location = New System.Drawing.Point(76, 19)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(61, 14)
        Me.Label14.Text = "Temp2(°C)"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label15.Location = New System.Drawing.Point(23, 19)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(58, 14)
        Me.Label15.Text = "Temp1(°C)"
        '
        'Form4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 294)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Menu = Me.mainMenu1
        Me.Name = "Form4"
        Me.Text = "Form4"
        Me.TopMost = True
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
