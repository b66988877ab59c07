Partial Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'kryptonCheckBox34
        '
        Me.kryptonCheckBox34.Name = "kryptonCheckBox34"
        Me.kryptonCheckBox34.Size = New System.Drawing.Size(180, 20)
        Me.kryptonCheckBox34.TabIndex = 58
        Me.kryptonCheckBox34.Values.Text = "Increase Ntfs Memory Usage"
        '
        'kryptonCheckBox33
        '
        Me.kryptonCheckBox33.ForeColor = System.Drawing.Color.White
        Me.kryptonCheckBox33.Location = New System.Drawing.Point(18, 167)
        Me.kryptonCheckBox33.Name = "kryptonCheckBox33"
        Me.kryptonCheckBox33.Size = New System.Drawing.Size(156, 20)
        Me.kryptonCheckBox33.TabIndex = 54
        Me.kryptonCheckBox33.Values.Text = "Disable NTFS Encryption"
        '
        'kryptonCheckBox32
        '
        Me.kryptonCheckBox32.ForeColor = System.Drawing.Color.White
        Me.kryptonCheckBox32.Location = New System.Drawing.Point(18, 144)
        Me.kryptonCheckBox32.Name = "kryptonCheckBox32"
        Me.kryptonCheckBox32.Size = New System.Drawing.Size(231, 20)
        Me.kryptonCheckBox32.TabIndex = 53
        Me.kryptonCheckBox32.Values.Text = "Disable Compression on NTFS volume"
        '
        'kryptonCheckBox5
        '
        Me.kryptonCheckBox5.ForeColor = System.Drawing.Color.White
        Me.kryptonCheckBox5.Location = New System.Drawing.Point(18, 95)
        Me.kryptonCheckBox5.Name = "kryptonCheckBox5"
        Me.kryptonCheckBox5.Size = New System.Drawing.Size(203, 20)
        Me.kryptonCheckBox5.TabIndex = 4
        Me.kryptonCheckBox5.Values.Text = "Disable NTFS Last Access Update"
        '
        'kryptonCheckBox6
        '
        Me.kryptonCheckBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonCheckBox6.ForeColor = System.Drawing.Color.White
        Me.kryptonCheckBox6.Location = New System.Drawing.Point(18, 120)
        Me.kryptonCheckBox6.Name = "kryptonCheckBox6"
        Me.kryptonCheckBox6.Size = New System.Drawing.Size(185, 20)
        Me.kryptonCheckBox6.TabIndex = 5
        Me.kryptonCheckBox6.Values.Text = "Disable 8.3 Filename Creation"
        '
        'kryptonCheckBox12
        '
        Me.kryptonCheckBox12.ForeColor = System.Drawing.Color.White
        Me.kryptonCheckBox12.Location = New System.Drawing.Point(18, 70)
        Me.kryptonCheckBox12.Name = "kryptonCheckBox12"
        Me.kryptonCheckBox12.Size = New System.Drawing.Size(222, 20)
        Me.kryptonCheckBox12.TabIndex = 52
        Me.kryptonCheckBox12.Values.Text = "Cmos/Real Time Clock Priority Boost"
        '
        'kryptonCheckBox11
        '
        Me.kryptonCheckBox11.ForeColor = System.Drawing.Color.White
        Me.kryptonCheckBox11.Location = New System.Drawing.Point(18, 47)
        Me.kryptonCheckBox11.Name = "kryptonCheckBox11"
        Me.kryptonCheckBox11.Size = New System.Drawing.Size(316, 20)
        Me.kryptonCheckBox11.TabIndex = 51
        Me.kryptonCheckBox11.Values.Text = "Open 16-bit Applications In seperated Memory Space"
        '
        'kryptonCheckBox4
        '
        Me.kryptonCheckBox4.ForeColor = System.Drawing.Color.White
        Me.kryptonCheckBox4.Location = New System.Drawing.Point(18, 24)
        Me.kryptonCheckBox4.Name = "kryptonCheckBox4"
        Me.kryptonCheckBox4.Size = New System.Drawing.Size(134, 20)
        Me.kryptonCheckBox4.TabIndex = 3
        Me.kryptonCheckBox4.Values.Text = "Unload Unused Dll's"
        '
        'kryptonCheckBox38
        '
        Me.kryptonCheckBox38.ForeColor = System.Drawing.Color.White
        Me.kryptonCheckBox38.Location = New System.Drawing.Point(18, 215)
        Me.kryptonCheckBox38.Name = "kryptonCheckBox38"
        Me.kryptonCheckBox38.Size = New System.Drawing.Size(228, 20)
        Me.kryptonCheckBox38.TabIndex = 59
        Me.kryptonCheckBox38.Values.Text = "Disable Encryption of Ntfs Paging File"
        '
        'IntBoost
        '
        Me.IntBoost.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.IntBoost.BackColor = System.Drawing.Color.Transparent
        Me.IntBoost.Controls.Add(Me.GroupBox25)
        Me.IntBoost.Controls.Add(Me.GroupBox7)
        Me.IntBoost.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.IntBoost.Location = New System.Drawing.Point(209, 56)
        Me.IntBoost.Name = "IntBoost"
        Me.IntBoost.Size = New System.Drawing.Size(498, 506)
        Me.IntBoost.TabIndex = 57
        '
        'GroupBox25
        '
        Me.GroupBox25.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox25.Controls.Add(Me.KryptonButton6)
        Me.GroupBox25.Controls.Add(Me.KryptonButton5)
        Me.GroupBox25.Controls.Add(Me.kryptonlabel27)
        Me.GroupBox25.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox25.ForeColor = System.Drawing.Color.Indigo
        Me.GroupBox25.Location = New System.Drawing.Point(9, 416)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(482, 84)
        Me.GroupBox25.TabIndex = 44
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "TCP Auto-tuning"
        '
        'KryptonButton6
        '
        Me.KryptonButton6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonButton6.Location = New System.Drawing.Point(332, 49)
        Me.KryptonButton6.Name = "KryptonButton6"
        Me.KryptonButton6.PaletteMode = CType(11, ComponentFactory.Krypton.Toolkit.PaletteMode)
        Me.KryptonButton6.Size = New System.Drawing.Size(143, 25)
        Me.KryptonButton6.TabIndex = 46
        Me.KryptonButton6.Values.Text = "Disable Auto-Tuning"
        '
        'KryptonButton5
        '
        Me.KryptonButton5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonButton5.Location = New System.Drawing.Point(332, 17)
        Me.KryptonButton5.Name = "KryptonButton5"
        Me.KryptonButton5.PaletteMode = CType(11, ComponentFactory.Krypton.Toolkit.PaletteMode)
        Me.KryptonButton5.Size = New System.Drawing.Size(143, 25)
        Me.KryptonButton5.TabIndex = 45
        Me.KryptonButton5.Values.Text = "Enable Auto-Tuning"
        '
        'kryptonlabel27
        '
        Me.kryptonlabel27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonlabel27.ForeColor = System.Drawing.Color.White
        Me.kryptonlabel27.Location = New System.Drawing.Point(11, 35)
        Me.kryptonlabel27.Name = "kryptonlabel27"
        Me.kryptonlabel27.Size = New System.Drawing.Size(263, 20)
        Me.kryptonlabel27.TabIndex = 44
        Me.kryptonlabel27.Values.Text = "Disable Receive Window Auto-Tuning Feature:"
        '
        'GroupBox7
        '
        Me.GroupBox7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox7.Controls.Add(Me.KryptonButton26)
        Me.GroupBox7.Controls.Add(Me.ComboBox7)
        Me.GroupBox7.Controls.Add(Me.kryptonlabel23)
        Me.GroupBox7.Controls.Add(Me.TextBox6)
        Me.GroupBox7.Controls.Add(Me.kryptonCheckBox7)
        Me.GroupBox7.Controls.Add(Me.TextBox5)
        Me.GroupBox7.Controls.Add(Me.TextBox2)
        Me.GroupBox7.Controls.Add(Me.kryptonCheckBox36)
        Me.GroupBox7.Controls.Add(Me.kryptonCheckBox35)
        Me.GroupBox7.Controls.Add(Me.kryptonCheckBox30)
        Me.GroupBox7.Controls.Add(Me.kryptonCheckBox58)
        Me.GroupBox7.Controls.Add(Me.kryptonCheckBox51)
        Me.GroupBox7.Controls.Add(Me.TextBox9)
        Me.GroupBox7.Controls.Add(Me.kryptonCheckBox29)
        Me.GroupBox7.Controls.Add(Me.kryptonCheckBox28)
        Me.GroupBox7.Controls.Add(Me.kryptonCheckBox26)
        Me.GroupBox7.Controls.Add(Me.kryptonCheckBox25)
        Me.GroupBox7.Controls.Add(Me.kryptonCheckBox24)
        Me.GroupBox7.Controls.Add(Me.kryptonCheckBox23)
        Me.GroupBox7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox7.ForeColor = System.Drawing.Color.Indigo
        Me.GroupBox7.Location = New System.Drawing.Point(9, 16)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(482, 385)
        Me.GroupBox7.TabIndex = 33
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Internet Booster Settings"
        '
        'KryptonButton26
        '
        Me.KryptonButton26.Location = New System.Drawing.Point(333, 351)
        Me.KryptonButton26.Name = "KryptonButton26"
        Me.KryptonButton26.PaletteMode = CType(11, ComponentFactory.Krypton.Toolkit.PaletteMode)
        Me.KryptonButton26.Size = New System.Drawing.Size(111, 27)
        Me.KryptonButton26.TabIndex = 44
        Me.KryptonButton26.Values.Text = "Choose speed"
        '
        'ComboBox7
        '
        Me.ComboBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboBox7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox7.DropDownWidth = 200
        Me.ComboBox7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ComboBox7.ForeColor = System.Drawing.Color.Black
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {"Dial-up modem (56 Kbps)", "ISDN (128 Kbps)", "DSL (1 Mbps)", "Cable (6 Mbps)", "LAN, T1 or faster (30 Mbps)"})
        Me.ComboBox7.Location = New System.Drawing.Point(143, 353)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox7.Size = New System.Drawing.Size(176, 23)
        Me.ComboBox7.TabIndex = 34
        '
        'kryptonlabel23
        '
        Me.kryptonlabel23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonlabel23.ForeColor = System.Drawing.Color.White
        Me.kryptonlabel23.Location = New System.Drawing.Point(7, 354)
        Me.kryptonlabel23.Name = "kryptonlabel23"
        Me.kryptonlabel23.Size = New System.Drawing.Size(130, 20)
        Me.kryptonlabel23.TabIndex = 32
        Me.kryptonlabel23.Values.Image = My.Resources.Resources.Control_Panel
        Me.kryptonlabel23.Values.Text = "Auto Optimize For:"
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.TextBox6.ForeColor = System.Drawing.Color.Black
        Me.TextBox6.Location = New System.Drawing.Point(253, 317)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox6.Size = New System.Drawing.Size(67, 22)
        Me.TextBox6.TabIndex = 43
        Me.TextBox6.Text = "0"
        '
        'kryptonCheckBox7
        '
        Me.kryptonCheckBox7.ForeColor = System.Drawing.Color.White
        Me.kryptonCheckBox7.Location = New System.Drawing.Point(23, 318)
        Me.kryptonCheckBox7.Name = "kryptonCheckBox7"
        Me.kryptonCheckBox7.Size = New System.Drawing.Size(222, 20)
        Me.kryptonCheckBox7.TabIndex = 42
        Me.kryptonCheckBox7.Values.Text = "Increase TCP/IP limit connections to:"
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.TextBox5.ForeColor = System.Drawing.Color.Black
        Me.TextBox5.Location = New System.Drawing.Point(217, 289)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox5.Size = New System.Drawing.Size(71, 22)
        Me.TextBox5.TabIndex = 39
        Me.TextBox5.Text = "0"
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.TextBox2.ForeColor = System.Drawing.Color.Black
        Me.TextBox2.Location = New System.Drawing.Point(217, 261)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox2.Size = New System.Drawing.Size(71, 22)
        Me.TextBox2.TabIndex = 38
        Me.TextBox2.Text = "0"
        '
        'kryptonCheckBox36
        '
        Me.kryptonCheckBox36.ForeColor = System.Drawing.Color.White
        Me.kryptonCheckBox36.Location = New System.Drawing.Point(23, 291)
        Me.kryptonCheckBox36.Name = "kryptonCheckBox36"
        Me.kryptonCheckBox36.Size = New System.Drawing.Size(164, 20)
        Me.kryptonCheckBox36.TabIndex = 37
        Me.kryptonCheckBox36.Values.Text = "Limit reserved bandwidth:"
        '
        'kryptonCheckBox35
        '
        Me.kryptonCheckBox35.ForeColor = System.Drawing.Color.White
        Me.kryptonCheckBox35.Location = New System.Drawing.Point(23, 264)
        Me.kryptonCheckBox35.Name = "kryptonCheckBox35"
        Me.kryptonCheckBox35.Size = New System.Drawing.Size(188, 20)
        Me.kryptonCheckBox35.TabIndex = 36
        Me.kryptonCheckBox35.Values.Text = "Maximum Outstanding Sends:"
        '
        'kryptonCheckBox30
        '
        Me.kryptonCheckBox30.ForeColor = System.Drawing.Color.White
        Me.kryptonCheckBox30.Location = New System.Drawing.Point(23, 237)
        Me.kryptonCheckBox30.Name = "kryptonCheckBox30"
        Me.kryptonCheckBox30.Size = New System.Drawing.Size(179, 20)
        Me.kryptonCheckBox30.TabIndex = 35
        Me.kryptonCheckBox30.Values.Text = "Speed up Network Browsing"
        '
        'kryptonCheckBox58
        '
        Me.kryptonCheckBox58.ForeColor = System.Drawing.Color.White
        Me.kryptonCheckBox58.Location = New System.Drawing.Point(23, 211)
        Me.kryptonCheckBox58.Name = "kryptonCheckBox58"
        Me.kryptonCheckBox58.Size = New System.Drawing.Size(163, 20)
        Me.kryptonCheckBox58.TabIndex = 34
        Me.kryptonCheckBox58.Values.Text = "Optimize Keep Alive Time"
        '
        'kryptonCheckBox51
        '
        Me.kryptonCheckBox51.ForeColor = System.Drawing.Color.White
        Me.kryptonCheckBox51.Location = New System.Drawing.Point(23, 106)
        Me.kryptonCheckBox51.Name = "kryptonCheckBox51"
        Me.kryptonCheckBox51.Size = New System.Drawing.Size(210, 20)
        Me.kryptonCheckBox51.TabIndex = 33
        Me.kryptonCheckBox51.Values.Text = "Disable MTU Black Hole Detection" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.TextBox9.ForeColor = System.Drawing.Color.Black
        Me.TextBox9.Location = New System.Drawing.Point(142, 26)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox9.Size = New System.Drawing.Size(62, 22)
        Me.TextBox9.TabIndex = 32
        Me.TextBox9.Text = "0"
        '
        'kryptonCheckBox29
        '
        Me.kryptonCheckBox29.ForeColor = System.Drawing.Color.White
        Me.kryptonCheckBox29.Location = New System.Drawing.Point(23, 185)
        Me.kryptonCheckBox29.Name = "kryptonCheckBox29"
        Me.kryptonCheckBox29.Size = New System.Drawing.Size(225, 20)
        Me.kryptonCheckBox29.TabIndex = 5
        Me.kryptonCheckBox29.Values.Text = "Network Adapter Onboard Processor"
        '
        'kryptonCheckBox28
        '
        Me.kryptonCheckBox28.ForeColor = System.Drawing.Color.White
        Me.kryptonCheckBox28.Location = New System.Drawing.Point(23, 158)
        Me.kryptonCheckBox28.Name = "kryptonCheckBox28"
        Me.kryptonCheckBox28.Size = New System.Drawing.Size(186, 20)
        Me.kryptonCheckBox28.TabIndex = 4
        Me.kryptonCheckBox28.Values.Text = "Optimize Max Duplicate ACKs"
        '
        'kryptonCheckBox26
        '
        Me.kryptonCheckBox26.ForeColor = System.Drawing.Color.White
        Me.kryptonCheckBox26.Location = New System.Drawing.Point(23, 132)
        Me.kryptonCheckBox26.Name = "kryptonCheckBox26"
        Me.kryptonCheckBox26.Size = New System.Drawing.Size(216, 20)
        Me.kryptonCheckBox26.TabIndex = 3
        Me.kryptonCheckBox26.Values.Text = "Enable Selective Acknowledgement"
        '
        'kryptonCheckBox25
        '
        Me.kryptonCheckBox25.ForeColor = System.Drawing.Color.White
        Me.kryptonCheckBox25.Location = New System.Drawing.Point(23, 80)
        Me.kryptonCheckBox25.Name = "kryptonCheckBox25"
        Me.kryptonCheckBox25.Size = New System.Drawing.Size(175, 20)
        Me.kryptonCheckBox25.TabIndex = 2
        Me.kryptonCheckBox25.Values.Text = "Enable MTU Auto Discovery"
        '
        'kryptonCheckBox24
        '
        Me.kryptonCheckBox24.ForeColor = System.Drawing.Color.White
        Me.kryptonCheckBox24.Location = New System.Drawing.Point(23, 54)
        Me.kryptonCheckBox24.Name = "kryptonCheckBox24"
        Me.kryptonCheckBox24.Size = New System.Drawing.Size(216, 20)
        Me.kryptonCheckBox24.TabIndex = 1
        Me.kryptonCheckBox24.Values.Text = "Large TCP Window (RWIN) Support"
        '
        'kryptonCheckBox23
        '
        Me.kryptonCheckBox23.ForeColor = System.Drawing.Color.White
        Me.kryptonCheckBox23.Location = New System.Drawing.Point(23, 27)
        Me.kryptonCheckBox23.Name = "kryptonCheckBox23"
        Me.kryptonCheckBox23.Size = New System.Drawing.Size(121, 20)
        Me.kryptonCheckBox23.TabIndex = 0
        Me.kryptonCheckBox23.Values.Text = "TCP Window Size:"
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Controls.Add(Me.GroupBox22)
        Me.GroupBox4.Controls.Add(Me.GroupBox18)
        Me.GroupBox4.Controls.Add(Me.GroupBox21)
        Me.GroupBox4.Controls.Add(Me.kryptonCheckBox15)
        Me.GroupBox4.Controls.Add(Me.kryptonCheckBox13)
        Me.GroupBox4.Controls.Add(Me.kryptonCheckBox19)
        Me.GroupBox4.Controls.Add(Me.kryptonCheckBox14)
        Me.GroupBox4.Controls.Add(Me.kryptonCheckBox18)
        Me.GroupBox4.Controls.Add(Me.kryptonCheckBox21)
        Me.GroupBox4.Controls.Add(Me.GroupBox19)
        Me.GroupBox4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.Indigo
        Me.GroupBox4.Location = New System.Drawing.Point(8, 65)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(483, 428)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Several Tweaks"
        '
        'GroupBox22
        '
        Me.GroupBox22.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown8)
        Me.GroupBox22.Controls.Add(Me.kryptonlabel21)
        Me.GroupBox22.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox22.ForeColor = System.Drawing.Color.Indigo
        Me.GroupBox22.Location = New System.Drawing.Point(12, 366)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(461, 53)
        Me.GroupBox22.TabIndex = 63
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "Windows Shown In Flip3D"
        '
        'NumericUpDown8
        '
        Me.NumericUpDown8.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.NumericUpDown8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.NumericUpDown8.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown8.Location = New System.Drawing.Point(215, 20)
        Me.NumericUpDown8.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown8.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown8.Name = "NumericUpDown8"
        Me.NumericUpDown8.Size = New System.Drawing.Size(71, 22)
        Me.NumericUpDown8.TabIndex = 13
        Me.NumericUpDown8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown8.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'kryptonlabel21
        '
        Me.kryptonlabel21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonlabel21.ForeColor = System.Drawing.Color.White
        Me.kryptonlabel21.Location = New System.Drawing.Point(22, 22)
        Me.kryptonlabel21.Name = "kryptonlabel21"
        Me.kryptonlabel21.Size = New System.Drawing.Size(185, 20)
        Me.kryptonlabel21.TabIndex = 1
        Me.kryptonlabel21.Values.Text = "Number Displayed Of Windows:"
        '
        'GroupBox18
        '
        Me.GroupBox18.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox18.Controls.Add(Me.ComboBox9)
        Me.GroupBox18.Controls.Add(Me.kryptonlabel19)
        Me.GroupBox18.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox18.ForeColor = System.Drawing.Color.Indigo
        Me.GroupBox18.Location = New System.Drawing.Point(12, 277)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(264, 78)
        Me.GroupBox18.TabIndex = 57
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Font Smoothing:"
        '
        'ComboBox9
        '
        Me.ComboBox9.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboBox9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Items.AddRange(New Object() {"None", "Standard", "ClearType"})
        Me.ComboBox9.Location = New System.Drawing.Point(17, 48)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(228, 22)
        Me.ComboBox9.TabIndex = 56
        '
        'kryptonlabel19
        '
        Me.kryptonlabel19.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonlabel19.ForeColor = System.Drawing.Color.White
        Me.kryptonlabel19.Location = New System.Drawing.Point(16, 22)
        Me.kryptonlabel19.Name = "kryptonlabel19"
        Me.kryptonlabel19.Size = New System.Drawing.Size(137, 20)
        Me.kryptonlabel19.TabIndex = 55
        Me.kryptonlabel19.Values.Text = "Select Font Smoothing:"
        '
        'GroupBox21
        '
        Me.GroupBox21.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox21.Controls.Add(Me.KryptonButton1)
        Me.GroupBox21.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox21.ForeColor = System.Drawing.Color.Indigo
        Me.GroupBox21.Location = New System.Drawing.Point(294, 280)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(179, 71)
        Me.GroupBox21.TabIndex = 62
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "NoExecute Protection"
        '
        'KryptonButton1
        '
        Me.KryptonButton1.Location = New System.Drawing.Point(29, 29)
        Me.KryptonButton1.Name = "KryptonButton1"
        Me.KryptonButton1.PaletteMode = CType(11, ComponentFactory.Krypton.Toolkit.PaletteMode)
        Me.KryptonButton1.Size = New System.Drawing.Size(131, 27)
        Me.KryptonButton1.TabIndex = 0
        Me.KryptonButton1.Values.Image = My.Resources.Resources.Cancel1
        Me.KryptonButton1.Values.Text = " Disable DEP"
        '
        'kryptonCheckBox15
        '
        Me.kryptonCheckBox15.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonCheckBox15.ForeColor = System.Drawing.Color.White
        Me.kryptonCheckBox15.Location = New System.Drawing.Point(27, 142)
        Me.kryptonCheckBox15.Name = "kryptonCheckBox15"
        Me.kryptonCheckBox15.Size = New System.Drawing.Size(193, 20)
        Me.kryptonCheckBox15.TabIndex = 59
        Me.kryptonCheckBox15.Values.Text = "Disable Low Disk Space Checks"
        '
        'kryptonCheckBox13
        '
        Me.kryptonCheckBox13.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonCheckBox13.ForeColor = System.Drawing.Color.White
        Me.kryptonCheckBox13.Location = New System.Drawing.Point(27, 95)
        Me.kryptonCheckBox13.Name = "kryptonCheckBox13"
        Me.kryptonCheckBox13.Size = New System.Drawing.Size(163, 20)
        Me.kryptonCheckBox13.TabIndex = 53
        Me.kryptonCheckBox13.Values.Text = "Enable Boot Optimization"
        '
        'kryptonCheckBox19
        '
        Me.kryptonCheckBox19.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonCheckBox19.ForeColor = System.Drawing.Color.White
        Me.kryptonCheckBox19.Location = New System.Drawing.Point(27, 47)
        Me.kryptonCheckBox19.Name = "kryptonCheckBox19"
        Me.kryptonCheckBox19.Size = New System.Drawing.Size(133, 20)
        Me.kryptonCheckBox19.TabIndex = 3
        Me.kryptonCheckBox19.Values.Text = "Disable Balloon Tips"
        '
        'kryptonCheckBox14
        '
        Me.kryptonCheckBox14.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonCheckBox14.ForeColor = System.Drawing.Color.White
        Me.kryptonCheckBox14.Location = New System.Drawing.Point(27, 119)
        Me.kryptonCheckBox14.Name = "kryptonCheckBox14"
        Me.kryptonCheckBox14.Size = New System.Drawing.Size(188, 20)
        Me.kryptonCheckBox14.TabIndex = 54
        Me.kryptonCheckBox14.Values.Text = "Optimize Hard Disk When Idle"
        '
        'kryptonCheckBox18
        '
        Me.kryptonCheckBox18.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonCheckBox18.ForeColor = System.Drawing.Color.White
        Me.kryptonCheckBox18.Location = New System.Drawing.Point(27, 23)
        Me.kryptonCheckBox18.Name = "kryptonCheckBox18"
        Me.kryptonCheckBox18.Size = New System.Drawing.Size(193, 20)
        Me.kryptonCheckBox18.TabIndex = 2
        Me.kryptonCheckBox18.Values.Text = "Enable CD\DVD ROM Autoplay"
        '
        'kryptonCheckBox21
        '
        Me.kryptonCheckBox21.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonCheckBox21.ForeColor = System.Drawing.Color.White
        Me.kryptonCheckBox21.Location = New System.Drawing.Point(27, 71)
        Me.kryptonCheckBox21.Name = "kryptonCheckBox21"
        Me.kryptonCheckBox21.Size = New System.Drawing.Size(139, 20)
        Me.kryptonCheckBox21.TabIndex = 5
        Me.kryptonCheckBox21.Values.Text = "Enable Faster Reboot"
        '
        'GroupBox19
        '
        Me.GroupBox19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox19.Controls.Add(Me.kryptonCheckBox10)
        Me.GroupBox19.Controls.Add(Me.kryptonCheckBox8)
        Me.GroupBox19.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox19.ForeColor = System.Drawing.Color.Indigo
        Me.GroupBox19.Location = New System.Drawing.Point(12, 182)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(461, 85)
        Me.GroupBox19.TabIndex = 58
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "User Account Control (UAC)"
        '
        'kryptonCheckBox10
        '
        Me.kryptonCheckBox10.ForeColor = System.Drawing.Color.White
        Me.kryptonCheckBox10.Location = New System.Drawing.Point(20, 53)
        Me.kryptonCheckBox10.Name = "kryptonCheckBox10"
        Me.kryptonCheckBox10.Size = New System.Drawing.Size(218, 20)
        Me.kryptonCheckBox10.TabIndex = 1
        Me.kryptonCheckBox10.Values.Text = "Disable User Account Control (UAC)"
        '
        'kryptonCheckBox8
        '
        Me.kryptonCheckBox8.ForeColor = System.Drawing.Color.White
        Me.kryptonCheckBox8.Location = New System.Drawing.Point(20, 26)
        Me.kryptonCheckBox8.Name = "kryptonCheckBox8"
        Me.kryptonCheckBox8.Size = New System.Drawing.Size(266, 20)
        Me.kryptonCheckBox8.TabIndex = 0
        Me.kryptonCheckBox8.Values.Text = "Turn off User Account Control (UAC) prompt"
        '
        'WMP
        '
        Me.WMP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.WMP.BackColor = System.Drawing.Color.Transparent
        Me.WMP.Controls.Add(Me.GroupBox31)
        Me.WMP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.WMP.Location = New System.Drawing.Point(209, 56)
        Me.WMP.Name = "WMP"
        Me.WMP.Size = New System.Drawing.Size(498, 506)
        Me.WMP.TabIndex = 63
        '
        'GroupBox31
        '
        Me.GroupBox31.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox31.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.GroupBox31.Controls.Add(Me.kryptonCheckBox31)
        Me.GroupBox31.Controls.Add(Me.kryptonCheckBox57)
        Me.GroupBox31.Controls.Add(Me.kryptonCheckBox54)
        Me.GroupBox31.Controls.Add(Me.kryptonCheckBox67)
        Me.GroupBox31.Controls.Add(Me.kryptonCheckBox70)
        Me.GroupBox31.Controls.Add(Me.kryptonCheckBox69)
        Me.GroupBox31.Controls.Add(Me.kryptonCheckBox68)
        Me.GroupBox31.Controls.Add(Me.kryptonCheckBox64)
        Me.GroupBox31.Controls.Add(Me.kryptonCheckBox66)
        Me.GroupBox31.Controls.Add(Me.kryptonCheckBox65)
        Me.GroupBox31.Controls.Add(Me.kryptonCheckBox63)
        Me.GroupBox31.Controls.Add(Me.kryptonCheckBox62)
        Me.GroupBox31.Controls.Add(Me.kryptonCheckBox61)
        Me.GroupBox31.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox31.ForeColor = System.Drawing.Color.Indigo
        Me.GroupBox31.Location = New System.Drawing.Point(12, 21)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(473, 410)
        Me.GroupBox31.TabIndex = 2
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = "Windows Media Player Tweaks"
        '
        'kryptonCheckBox31
        '
        Me.kryptonCheckBox31.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonCheckBox31.ForeColor = System.Drawing.Color.White
        Me.kryptonCheckBox31.Location = New System.Drawing.Point(29, 371)
        Me.kryptonCheckBox31.Name = "kryptonCheckBox31"
        Me.kryptonCheckBox31.Size = New System.Drawing.Size(125, 20)
        Me.kryptonCheckBox31.TabIndex = 12
        Me.kryptonCheckBox31.Values.Text = "Speed Up .avi Files"
        '
        'kryptonCheckBox57
        '
        Me.kryptonCheckBox57.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonCheckBox57.ForeColor = System.Drawing.Color.White
        Me.kryptonCheckBox57.Location = New System.Drawing.Point(29, 228)
        Me.kryptonCheckBox57.Name = "kryptonCheckBox57"
        Me.kryptonCheckBox57.Size = New System.Drawing.Size(161, 20)
        Me.kryptonCheckBox57.TabIndex = 11
        Me.kryptonCheckBox57.Values.Text = "Enable DVD Functionality"
        '
        'kryptonCheckBox54
        '
        Me.kryptonCheckBox54.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonCheckBox54.ForeColor = System.Drawing.Color.White
        Me.kryptonCheckBox54.Location = New System.Drawing.Point(29, 257)
        Me.kryptonCheckBox54.Name = "kryptonCheckBox54"
        Me.kryptonCheckBox54.Size = New System.Drawing.Size(228, 20)
        Me.kryptonCheckBox54.TabIndex = 0
        Me.kryptonCheckBox54.Values.Text = "Disable Automatic Licence Acqusition " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'kryptonCheckBox67
        '
        Me.kryptonCheckBox67.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonCheckBox67.ForeColor = System.Drawing.Color.White
        Me.kryptonCheckBox67.Location = New System.Drawing.Point(29, 314)
        Me.kryptonCheckBox67.Name = "kryptonCheckBox67"
        Me.kryptonCheckBox67.Size = New System.Drawing.Size(220, 20)
        Me.kryptonCheckBox67.TabIndex = 7
        Me.kryptonCheckBox67.Values.Text = "Disable Automatic Codec Download"
        '
        'kryptonCheckBox70
        '
        Me.kryptonCheckBox70.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonCheckBox70.ForeColor = System.Drawing.Color.White
        Me.kryptonCheckBox70.Location = New System.Drawing.Point(29, 57)
        Me.kryptonCheckBox70.Name = "kryptonCheckBox70"
        Me.kryptonCheckBox70.Size = New System.Drawing.Size(184, 20)
        Me.kryptonCheckBox70.TabIndex = 10
        Me.kryptonCheckBox70.Values.Text = "Disable Add Media To Library"
        '
        'kryptonCheckBox69
        '
        Me.kryptonCheckBox69.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonCheckBox69.ForeColor = System.Drawing.Color.White
        Me.kryptonCheckBox69.Location = New System.Drawing.Point(29, 286)
        Me.kryptonCheckBox69.Name = "kryptonCheckBox69"
        Me.kryptonCheckBox69.Size = New System.Drawing.Size(224, 20)
        Me.kryptonCheckBox69.TabIndex = 9
        Me.kryptonCheckBox69.Values.Text = "Don't Send Information To Microsoft"
        '
        'kryptonCheckBox68
        '
        Me.kryptonCheckBox68.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonCheckBox68.ForeColor = System.Drawing.Color.White
        Me.kryptonCheckBox68.Location = New System.Drawing.Point(29, 170)
        Me.kryptonCheckBox68.Name = "kryptonCheckBox68"
        Me.kryptonCheckBox68.Size = New System.Drawing.Size(94, 20)
        Me.kryptonCheckBox68.TabIndex = 8
        Me.kryptonCheckBox68.Values.Text = "Disable DRM"
        '
        'kryptonCheckBox64
        '
        Me.kryptonCheckBox64.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonCheckBox64.ForeColor = System.Drawing.Color.White
        Me.kryptonCheckBox64.Location = New System.Drawing.Point(29, 342)
        Me.kryptonCheckBox64.Name = "kryptonCheckBox64"
        Me.kryptonCheckBox64.Size = New System.Drawing.Size(252, 20)
        Me.kryptonCheckBox64.TabIndex = 4
        Me.kryptonCheckBox64.Values.Text = "Don't Save Data In Most Recend Used File"
        '
        'kryptonCheckBox66
        '
        Me.kryptonCheckBox66.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonCheckBox66.ForeColor = System.Drawing.Color.White
        Me.kryptonCheckBox66.Location = New System.Drawing.Point(29, 113)
        Me.kryptonCheckBox66.Name = "kryptonCheckBox66"
        Me.kryptonCheckBox66.Size = New System.Drawing.Size(131, 20)
        Me.kryptonCheckBox66.TabIndex = 6
        Me.kryptonCheckBox66.Values.Text = "Disable Recent Files"
        '
        'kryptonCheckBox65
        '
        Me.kryptonCheckBox65.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonCheckBox65.ForeColor = System.Drawing.Color.White
        Me.kryptonCheckBox65.Location = New System.Drawing.Point(29, 29)
        Me.kryptonCheckBox65.Name = "kryptonCheckBox65"
        Me.kryptonCheckBox65.Size = New System.Drawing.Size(172, 20)
        Me.kryptonCheckBox65.TabIndex = 5
        Me.kryptonCheckBox65.Values.Text = "Disable Automatic Updates"
        '
        'kryptonCheckBox63
        '
        Me.kryptonCheckBox63.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonCheckBox63.ForeColor = System.Drawing.Color.White
        Me.kryptonCheckBox63.Location = New System.Drawing.Point(29, 141)
        Me.kryptonCheckBox63.Name = "kryptonCheckBox63"
        Me.kryptonCheckBox63.Size = New System.Drawing.Size(163, 20)
        Me.kryptonCheckBox63.TabIndex = 3
        Me.kryptonCheckBox63.Values.Text = "Rip Music In .mp3 Format"
        '
        'kryptonCheckBox62
        '
        Me.kryptonCheckBox62.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonCheckBox62.ForeColor = System.Drawing.Color.White
        Me.kryptonCheckBox62.Location = New System.Drawing.Point(29, 199)
        Me.kryptonCheckBox62.Name = "kryptonCheckBox62"
        Me.kryptonCheckBox62.Size = New System.Drawing.Size(169, 20)
        Me.kryptonCheckBox62.TabIndex = 2
        Me.kryptonCheckBox62.Values.Text = "Don't Start In Media Guide"
    End Sub

    ''' <summary>
    ''' Registry key paths used by the apply handler below. Each one starts with the root hive name,
    ''' which is the form My.Computer.Registry.SetValue expects. Several calls add a subkey with
    ''' &amp; "\...", so a constant must not end with a backslash, or the joined path would hold
    ''' two.
    ''' </summary>
    Const MemoryManagement As String = "HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management"
    Const FileSystem As String = "HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\FileSystem"
    Const PriorityControl As String = "HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\PriorityControl"
    Const Tcpip As String = "HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\Tcpip\Parameters"
    Const Psched As String = "HKEY_LOCAL_MACHINE\SOFTWARE\Policies\Microsoft\Windows\Psched"
    Const Desktop As String = "HKEY_CURRENT_USER\Control Panel\Desktop"
    Const ExplorerAdvanced As String = "HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced"
    Const InternetExplorer As String = "HKEY_CURRENT_USER\Software\Microsoft\Internet Explorer"
    Const InternetSettings As String = "HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Internet Settings"
    Const Infodelivery As String = "HKEY_CURRENT_USER\Software\Policies\Microsoft\Internet Explorer\Infodelivery\Restrictions"
    Const MediaPlayer As String = "HKEY_CURRENT_USER\Software\Microsoft\MediaPlayer\Preferences"
    Const MediaPlayerPolicies As String = "HKEY_LOCAL_MACHINE\SOFTWARE\Policies\Microsoft\WindowsMediaPlayer"

    ' GlobalMaxTcpWindowSize for each connection of "Auto Optimize For:", as Dialog1 sizes them by speed.
    ReadOnly ConnectionWindowSizes() As Integer = {16616, 17520, 64240, 256960, 1027840}

    ' Mozilla Firefox preferences and their values for each optimization of ComboBox10.
    ReadOnly FirefoxPrefs(,) As String = { _
        {"network.http.pipelining", "true", "true", "true", "true"}, _
        {"network.http.proxy.pipelining", "true", "true", "true", "true"}, _
        {"network.http.pipelining.maxrequests", "8", "4", "8", "4"}, _
        {"network.http.max-connections", "48", "32", "48", "32"}, _
        {"network.http.max-persistent-connections-per-server", "8", "4", "8", "4"}, _
        {"nglayout.initialpaint.delay", "0", "0", "250", "250"}, _
        {"content.notify.backoffcount", "5", "5", "5", "5"}, _
        {"content.notify.interval", "750000", "1000000", "1000000", "1000000"}, _
        {"content.switch.threshold", "750000", "1000000", "1000000", "1000000"}, _
        {"content.max.tokenizing.time", "2250000", "3000000", "3000000", "3000000"}, _
        {"browser.cache.memory.capacity", "65536", "65536", "16384", "16384"}}

    ''' <summary>
    ''' Calls the three click handlers as if the user had clicked b1, KryptonCheckButton1 and
    ''' KryptonCheckButton3. At startup this leaves only the first section panel visible and each
    ''' two-page section on its first page. The button must be passed as sender, because each
    ''' handler chooses what to show by comparing sender with its buttons.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        b1_Click(b1, e)
        KryptonCheckButton1_Click(KryptonCheckButton1, e)
        KryptonCheckButton3_Click(KryptonCheckButton3, e)
    End Sub

    ''' <summary>
    ''' One handler for all eight section buttons. The two arrays are parallel: button i pairs with
    ''' panel i, so both must keep the same order and grow together. Clicking b3 checks only b3 and
    ''' shows only IntBoost, while every other button is unchecked and every other panel hidden.
    ''' IntBoost and WMP share one location and size, so the panels stack and only the chosen one
    ''' shows.
    ''' </summary>
    Private Sub b1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles b1.Click, b2.Click, b3.Click, b4.Click, b5.Click, b6.Click, b7.Click, b8.Click
        Dim sections() As Panel = {PerfPan, SysPan, IntBoost, IntExp, MozFir, WMP, WinUt, useful_tools_panel}
        Dim buttons() As ComponentFactory.Krypton.Toolkit.KryptonCheckButton = {b1, b2, b3, b4, b5, b6, b7, b8}
        For i As Integer = 0 To buttons.Length - 1
            buttons(i).Checked = buttons(i) Is sender
            sections(i).Visible = buttons(i) Is sender
        Next
    End Sub

    ''' <summary>
    ''' first is True only when KryptonCheckButton1 raised the click. A click on KryptonCheckButton2
    ''' therefore shows the three group boxes of page two and hides the seven of page one.
    ''' </summary>
    Private Sub KryptonCheckButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles KryptonCheckButton1.Click, KryptonCheckButton2.Click
        ShowPage(sender Is KryptonCheckButton1, KryptonCheckButton1, KryptonCheckButton2, _
            New Control() {GroupBox11, GroupBox17, GroupBox10, GroupBox8, GroupBox13, GroupBox1, GroupBox26}, _
            New Control() {GroupBox9, GroupBox6, GroupBox12})
    End Sub

    ''' <summary>
    ''' Same switch for the second two-page section. Page two is GroupBox4 alone, and the Windows
    ''' Tweaks II controls set up above all sit inside it.
    ''' </summary>
    Private Sub KryptonCheckButton3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles KryptonCheckButton3.Click, KryptonCheckButton4.Click
        ShowPage(sender Is KryptonCheckButton3, KryptonCheckButton3, KryptonCheckButton4, _
            New Control() {GroupBox15, GroupBox16, GroupBox14}, New Control() {GroupBox4})
    End Sub

    ''' <summary>
    ''' Gives the two buttons opposite checked states and shows page1 exactly when first is True, so
    ''' one page is always visible. For example, first = False unchecks button1, checks button2,
    ''' hides every page1 box and shows every page2 box.
    ''' </summary>
    Private Sub ShowPage(ByVal first As Boolean, ByVal button1 As CheckBox, ByVal button2 As CheckBox, ByVal page1() As Control, ByVal page2() As Control)
        button1.Checked = first
        button2.Checked = Not first
        For Each box As Control In page1
            box.Visible = first
        Next
        For Each box As Control In page2
            box.Visible = Not first
        Next
    End Sub

    Private Sub KryptonButton4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles KryptonButton4.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Opens Dialog1 modally, so this handler returns only after the dialog closes.
    ''' </summary>
    Private Sub KryptonButton26_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles KryptonButton26.Click
        Dialog1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Writes only when ticked is True. False leaves whatever the registry already holds; nothing
    ''' is deleted or reset. SetValue picks the value kind from the .NET type: an Integer becomes a
    ''' DWORD and a String becomes REG_SZ. That is why some calls pass "1" and others pass 1. The
    ''' key is created if it does not exist.
    ''' </summary>
    Private Sub SetTweak(ByVal ticked As Boolean, ByVal key As String, ByVal name As String, ByVal value As Object)
        If ticked Then My.Computer.Registry.SetValue(key, name, value)
    End Sub

    ''' <summary>
    ''' Writes every tweak from every tab in one pass, in tab order. A later write to the same name
    ''' overwrites an earlier one.
    ''' </summary>
    Private Sub KryptonButton3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles KryptonButton3.Click
        ' Performance Tweaks I
        ' IoPageLockLimit is a DWORD of bytes: from 2048 MB on, the value takes the DWORD's unsigned range.
        SetTweak(kryptonCheckBox22.Checked, MemoryManagement, "IoPageLockLimit", BitConverter.ToInt32(BitConverter.GetBytes(CUInt(CLng(Val(TextBox1.Text)) * 1048576)), 0))
        ' Only written once an item is chosen. The first item writes 0; any other item writes -1,
        ' which is stored as the DWORD with all bits set.
        SetTweak(ComboBox5.SelectedIndex >= 0, MemoryManagement, "PagedPoolSize", If(ComboBox5.SelectedIndex = 0, 0, -1))
        ' Always written. The combo's text is used if an item is chosen, otherwise TextBox3. Val
        ' reads only the leading number, so "64 KB" gives 64, while an empty or non-numeric text
        ' gives 0.
        SetTweak(True, FileSystem & "\CDFS", "Prefetch", CInt(Val(If(ComboBox6.SelectedIndex >= 0, ComboBox6.Text, TextBox3.Text))))
        SetTweak(True, FileSystem & "\CDFS", "CacheSize", CInt(Val(If(ComboBox8.SelectedIndex >= 0, ComboBox8.Text, TextBox4.Text))))
        ' Index plus one, so the first item writes 1 and the fourth writes 4.
        SetTweak(ComboBox3.SelectedIndex >= 0, FileSystem, "NtfsMftZoneReservation", ComboBox3.SelectedIndex + 1)
        ' When the box is ticked but no item is chosen, 3 is written. Otherwise the value is index
        ' plus one, so the second item writes 2. The Superfetch line below works the same way.
        SetTweak(kryptonCheckBox2.Checked, MemoryManagement & "\PrefetchParameters", "EnablePrefetcher", If(ComboBox1.SelectedIndex < 0, 3, ComboBox1.SelectedIndex + 1))
        SetTweak(kryptonCheckBox3.Checked, MemoryManagement & "\PrefetchParameters", "EnableSuperfetch", If(ComboBox2.SelectedIndex < 0, 3, ComboBox2.SelectedIndex + 1))
        SetTweak(kryptonCheckBox1.Checked, MemoryManagement, "DisablePagingExecutive", 1)
        ' The two radio buttons write 0 and 1 to the same name. If neither is checked,
        ' LargeSystemCache is left untouched.
        SetTweak(kryptonRadioButton6.Checked, MemoryManagement, "LargeSystemCache", 0)
        SetTweak(kryptonRadioButton4.Checked, MemoryManagement, "LargeSystemCache", 1)
        SetTweak(kryptonCheckBox39.Checked, ExplorerAdvanced, "SeparateProcess", 1)
        ' Performance Tweaks II
        SetTweak(True, MemoryManagement, "SecondLevelDataCache", CInt(If(ComboBox4.SelectedIndex >= 0, Val(ComboBox4.Text), NumericUpDown11.Value)))
        ' Four radio buttons each write their own fixed value to one name. Only the checked ones
        ' write, and if more than one were checked, the last line among them would win.
        SetTweak(kryptonRadioButton1.Checked, PriorityControl, "Win32PrioritySeparation", 24)
        SetTweak(kryptonRadioButton3.Checked, PriorityControl, "Win32PrioritySeparation", 40)
        SetTweak(kryptonRadioButton2.Checked, PriorityControl, "Win32PrioritySeparation", 2)
        SetTweak(kryptonRadioButton5.Checked, PriorityControl, "Win32PrioritySeparation", 38)
        SetTweak(kryptonCheckBox34.Checked, FileSystem, "NtfsMemoryUsage", 2)
        SetTweak(kryptonCheckBox33.Checked, FileSystem, "NtfsDisableEncryption", 1)
        SetTweak(kryptonCheckBox32.Checked, FileSystem, "NtfsDisableCompression", 1)
        SetTweak(kryptonCheckBox5.Checked, FileSystem, "NtfsDisableLastAccessUpdate", 1)
        SetTweak(kryptonCheckBox6.Checked, FileSystem, "NtfsDisable8dot3NameCreation", 1)
        SetTweak(kryptonCheckBox12.Checked, PriorityControl, "IRQ8Priority", 1)
        ' A string "yes", so it is stored as REG_SZ rather than as a number.
        SetTweak(kryptonCheckBox11.Checked, "HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\WOW", "DefaultSeparateVDM", "yes")
        ' An empty name sets the key's default value, here the string "1".
        SetTweak(kryptonCheckBox4.Checked, "HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer\AlwaysUnloadDLL", "", "1")
        SetTweak(kryptonCheckBox38.Checked, FileSystem, "NtfsEncryptPagingFile", 0)
        ' Windows Tweaks I
        SetTweak(kryptonCheckBox9.Checked, ExplorerAdvanced, "Start_SearchFiles", 0)
        ' CStr turns the Decimal into text, so these Desktop timeouts are stored as strings. The
        ' Executive thread counts on the next lines go through CInt and are stored as DWORDs.
        SetTweak(True, Desktop, "MenuShowDelay", CStr(NumericUpDown1.Value))
        SetTweak(True, "HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Executive", "AdditionalCriticalWorkerThreads", CInt(NumericUpDown6.Value))
        SetTweak(True, "HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Executive", "AdditionalDelayedWorkerThreads", CInt(NumericUpDown7.Value))
        SetTweak(kryptonCheckBox17.Checked, Desktop, "AutoEndTasks", "1")
        SetTweak(kryptonCheckBox16.Checked, MemoryManagement, "ClearPageFileAtShutdown", 1)
        SetTweak(True, Desktop, "HungAppTimeout", CStr(NumericUpDown2.Value))
        SetTweak(True, Desktop, "WaitToKillAppTimeout", CStr(NumericUpDown4.Value))
        SetTweak(True, "HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control", "WaitToKillServiceTimeout", CStr(NumericUpDown3.Value))
        ' Windows Tweaks II
        SetTweak(kryptonCheckBox15.Checked, "HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoLowDiskSpaceChecks", 1)
        SetTweak(kryptonCheckBox13.Checked, "HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Dfrg\BootOptimizeFunction", "Enable", "Y")
        SetTweak(kryptonCheckBox19.Checked, ExplorerAdvanced, "EnableBalloonTips", 0)
        SetTweak(kryptonCheckBox14.Checked, "HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\OptimalLayout", "EnableAutoLayout", 1)
        SetTweak(kryptonCheckBox18.Checked, "HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\Cdrom", "AutoRun", 1)
        SetTweak(kryptonCheckBox21.Checked, "HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows NT\CurrentVersion\Winlogon", "EnableQuickReboot", "1")
        SetTweak(kryptonCheckBox10.Checked, "HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Policies\System", "EnableLUA", 0)
        SetTweak(kryptonCheckBox8.Checked, "HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Policies\System", "ConsentPromptBehaviorAdmin", 0)
        ' None writes "0"; Standard and ClearType both write "2". FontSmoothingType on the next
        ' line takes the raw index, so ClearType writes "2" here and the DWORD 2 there.
        SetTweak(ComboBox9.SelectedIndex >= 0, Desktop, "FontSmoothing", If(ComboBox9.SelectedIndex = 0, "0", "2"))
        SetTweak(ComboBox9.SelectedIndex >= 0, Desktop, "FontSmoothingType", ComboBox9.SelectedIndex)
        ' NumericUpDown8 is limited to 1 through 50 and starts at 15, so an untouched form writes
        ' 15.
        SetTweak(True, "HKEY_CURRENT_USER\Software\Microsoft\Windows\DWM", "Max3DWindows", CInt(NumericUpDown8.Value))
        ' Internet Optimizer
        SetTweak(kryptonCheckBox23.Checked, Tcpip, "TcpWindowSize", CInt(Val(TextBox9.Text)))
        SetTweak(kryptonCheckBox24.Checked, Tcpip, "Tcp1323Opts", 1)
        SetTweak(kryptonCheckBox25.Checked, Tcpip, "EnablePMTUDiscovery", 1)
        SetTweak(kryptonCheckBox51.Checked, Tcpip, "EnablePMTUBHDetect", 0)
        SetTweak(kryptonCheckBox26.Checked, Tcpip, "SackOpts", 1)
        SetTweak(kryptonCheckBox28.Checked, Tcpip, "TcpMaxDupAcks", 2)
        SetTweak(kryptonCheckBox29.Checked, Tcpip, "DisableTaskOffload", 0)
        SetTweak(kryptonCheckBox58.Checked, Tcpip, "KeepAliveTime", 300000)
        SetTweak(kryptonCheckBox30.Checked, ExplorerAdvanced, "NoNetCrawling", 1)
        SetTweak(kryptonCheckBox35.Checked, Psched, "MaxOutstandingSends", CInt(Val(TextBox2.Text)))
        SetTweak(kryptonCheckBox36.Checked, Psched, "NonBestEffortLimit", CInt(Val(TextBox5.Text)))
        SetTweak(kryptonCheckBox7.Checked, Tcpip, "TcpNumConnections", CInt(Val(TextBox6.Text)))
        ' Written directly rather than through SetTweak, and with no checkbox: any chosen item
        ' writes. ComboBox7 and ConnectionWindowSizes both have five entries in the same order.
        ' For example, index 2, "DSL (1 Mbps)", writes 64240.
        If ComboBox7.SelectedIndex >= 0 Then My.Computer.Registry.SetValue(Tcpip, "GlobalMaxTcpWindowSize", ConnectionWindowSizes(ComboBox7.SelectedIndex))
        ' Internet Explorer
        SetTweak(kryptonCheckBox49.Checked, InternetExplorer & "\Main", "NoUpdateCheck", 1)
        SetTweak(kryptonCheckBox50.Checked, Infodelivery, "NoScheduledUpdates", 1)
        SetTweak(kryptonCheckBox59.Checked, InternetExplorer & "\Main", "Use Search Asst", "no")
        SetTweak(kryptonCheckBox52.Checked, InternetExplorer & "\TabbedBrowsing", "PopupsUseNewWindow", 2)
        SetTweak(kryptonCheckBox53.Checked, InternetSettings & "\Cache", "Persistent", 0)
        SetTweak(kryptonCheckBox27.Checked, InternetSettings, "DisablePasswordCaching", 1)
        SetTweak(kryptonCheckBox56.Checked, InternetExplorer & "\Main", "AlwaysShowMenus", 1)
        SetTweak(kryptonCheckBox37.Checked, InternetExplorer & "\Toolbar\WebBrowser", "ITBar7Position", 1)
        SetTweak(kryptonCheckBox20.Checked, "HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\AutoComplete", "AutoSuggest", "no")
        SetTweak(kryptonCheckBox55.Checked, Infodelivery, "NoSubscriptionContent", 1)
        ' Both per-server connection limits take the same NumericUpDown5 value.
        SetTweak(True, InternetSettings, "MaxConnectionsPerServer", CInt(NumericUpDown5.Value))
        SetTweak(True, InternetSettings, "MaxConnectionsPer1_0Server", CInt(NumericUpDown5.Value))
        ' Windows Media Player
        SetTweak(kryptonCheckBox65.Checked, MediaPlayerPolicies, "DisableAutoUpdate", 1)
        SetTweak(kryptonCheckBox70.Checked, MediaPlayer, "AutoAddMusicToLibrary", 0)
        SetTweak(kryptonCheckBox61.Checked, MediaPlayerPolicies, "PreventCDDVDMetadataRetrieval", 1)
        SetTweak(kryptonCheckBox66.Checked, MediaPlayer, "DisableMRU", 1)
        SetTweak(kryptonCheckBox63.Checked, MediaPlayer, "CDRecordMP3", 1)
        SetTweak(kryptonCheckBox68.Checked, "HKEY_LOCAL_MACHINE\SOFTWARE\Policies\Microsoft\WMDRM", "DisableOnline", 1)
        SetTweak(kryptonCheckBox62.Checked, MediaPlayer, "StartInMediaGuide", 0)
        SetTweak(kryptonCheckBox57.Checked, "HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\MediaPlayer\Player\Settings", "EnableDVDUI", "Yes")
        SetTweak(kryptonCheckBox54.Checked, MediaPlayer, "SilentAcquisition", 0)
        SetTweak(kryptonCheckBox69.Checked, MediaPlayer, "UsageTracking", 0)
        SetTweak(kryptonCheckBox64.Checked, "HKEY_CURRENT_USER\Software\Policies\Microsoft\WindowsMediaPlayer", "DisableMRU", 1)
        SetTweak(kryptonCheckBox67.Checked, MediaPlayerPolicies, "PreventCodecDownload", 1)
        ' Sets the key's default value to an empty string, creating the key first if it is absent.
        SetTweak(kryptonCheckBox31.Checked, "HKEY_LOCAL_MACHINE\SOFTWARE\Classes\CLSID\{87D62D94-71B3-4b9a-9489-5FE6850DC73E}\InProcServer32", "", "")
        ' Shown after the last write, however many boxes were ticked.
        MsgBox("The tweaks are applied. Restart Windows for all of them to take effect.", MsgBoxStyle.Information)
    End Sub

    ''' <summary>
    ''' Ticks every KryptonCheckBox in five of the panels, including boxes on hidden pages, then
    ''' applies. MozFir, WinUt and useful_tools_panel are left out. Radio buttons and combos are not
    ''' changed, so those tweaks follow their current selection.
    ''' </summary>
    Private Sub b9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles b9.Click
        For Each section As Control In New Control() {PerfPan, SysPan, IntBoost, IntExp, WMP}
            TickCheckBoxes(section)
        Next
        KryptonButton3_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Depth first over the whole control tree. It recurses into every child whatever its type, so
    ''' nested boxes such as IntBoost, then GroupBox7, then kryptonCheckBox23 are reached. A control
    ''' with no children ends that branch.
    ''' </summary>
    Private Sub TickCheckBoxes(ByVal parent As Control)
        For Each child As Control In parent.Controls
            If TypeOf child Is ComponentFactory.Krypton.Toolkit.KryptonCheckBox Then CType(child, CheckBox).Checked = True
            TickCheckBoxes(child)
        Next
    End Sub

    ''' <summary>
    ''' One handler for 19 buttons. Select Case True checks the cases in order and runs the first
    ''' whose sender test is True, and sender can match only one button. If Process.Start cannot
    ''' find a program, it raises a Win32Exception.
    ''' </summary>
    Private Sub WindowsUtility_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles KryptonButton7.Click, KryptonButton8.Click, KryptonButton9.Click, KryptonButton10.Click, KryptonButton14.Click, KryptonButton13.Click, KryptonButton12.Click, KryptonButton11.Click, KryptonButton18.Click, KryptonButton17.Click, KryptonButton16.Click, KryptonButton15.Click, KryptonButton22.Click, KryptonButton21.Click, KryptonButton20.Click, KryptonButton19.Click, KryptonButton23.Click, KryptonButton24.Click, b99.Click
        Select Case True
            Case sender Is KryptonButton7 : Process.Start("dfrgui.exe")
            Case sender Is KryptonButton8 : Process.Start("regedit.exe")
            Case sender Is KryptonButton9 : Process.Start("sdclt.exe")
            Case sender Is KryptonButton10 : Process.Start("msconfig.exe")
            Case sender Is KryptonButton14 : Process.Start("chkdsk.exe")
            Case sender Is KryptonButton13 : Process.Start("OptionalFeatures.exe")
            Case sender Is KryptonButton12 : Process.Start("SystemPropertiesAdvanced.exe")
            Case sender Is KryptonButton11 : Process.Start("msra.exe")
            Case sender Is KryptonButton18 : Process.Start("msinfo32.exe")
            ' control.exe receives the page to open as its argument. The Ease of Access case below
            ' passes /name with a canonical name instead.
            Case sender Is KryptonButton17 : Process.Start("control.exe", "userpasswords")
            Case sender Is KryptonButton16 : Process.Start("eventvwr.exe")
            Case sender Is KryptonButton15 : Process.Start("DpiScaling.exe")
            Case sender Is KryptonButton22 : Process.Start("colorcpl.exe")
            Case sender Is KryptonButton21 : Process.Start("mstsc.exe")
            Case sender Is KryptonButton20 : Process.Start("control.exe", "/name Microsoft.EaseOfAccessCenter")
            Case sender Is KryptonButton19 : Process.Start("perfmon.exe")
            Case sender Is KryptonButton23 : Process.Start("dxdiag.exe")
            Case sender Is KryptonButton24 : Process.Start("cleanmgr.exe")
            Case sender Is b99 : Process.Start("rstrui.exe")
        End Select
    End Sub

    Private Sub KryptonButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles KryptonButton1.Click
        ' Changes the nx setting of the current boot entry through bcdedit.
        Dim bcdedit As Process = Process.Start("bcdedit.exe", "/set {current} nx AlwaysOff")
        ' Blocks the UI thread until bcdedit ends, so its exit code can be read next.
        bcdedit.WaitForExit()
        ' A nonzero exit code means bcdedit refused. The message points to administrator rights,
        ' and the function returns before the success message.
        If bcdedit.ExitCode <> 0 Then
            MsgBox("DEP could not be turned off. Run the program as administrator and try again.", MsgBoxStyle.Critical)
            Return
        End If
        MsgBox("DEP is turned off. Restart your computer for the change to take effect.", MsgBoxStyle.Information)
    End Sub

    Private Sub KryptonButton5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles KryptonButton5.Click, KryptonButton6.Click
        ' KryptonButton5 sends "normal" and KryptonButton6 sends "disabled". For example,
        ' KryptonButton6 runs netsh.exe with interface tcp set global autotuninglevel=disabled.
        ' Unlike the DEP handler, this one neither waits for netsh nor checks its exit code.
        Process.Start("netsh.exe", "interface tcp set global autotuninglevel=" & If(sender Is KryptonButton5, "normal", "disabled"))
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        ' Passes a web address to explorer.exe, which hands it to the default browser.
        Process.Start("explorer.exe", "https://www.paypal.com/donate")
    End Sub

    ''' <summary>
    ''' Looks under the roaming application data folder in Mozilla\Firefox\Profiles and treats every
    ''' subfolder as a profile, returning full paths. If that folder is missing it returns an empty
    ''' array instead of throwing, so callers simply loop zero times.
    ''' </summary>
    Private Function FirefoxProfiles() As String()
        Dim profiles As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "Mozilla", "Firefox", "Profiles")
        If Not IO.Directory.Exists(profiles) Then Return New String() {}
        Return IO.Directory.GetDirectories(profiles)
    End Function

    Private Sub KryptonButton2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles KryptonButton2.Click
        ' Column 0 of FirefoxPrefs holds the preference names, so ComboBox10 must list its four
        ' options in the same order as columns 1 to 4.
        If ComboBox10.SelectedIndex < 0 Then
            MsgBox("Select an optimization first.", MsgBoxStyle.Exclamation)
            Return
        End If
        Dim profiles() As String = FirefoxProfiles()
        If profiles.Length = 0 Then
            MsgBox("No Mozilla Firefox profile was found.", MsgBoxStyle.Exclamation)
            Return
        End If
        Dim userJs As New System.Text.StringBuilder
        For row As Integer = 0 To FirefoxPrefs.GetUpperBound(0)
            ' The value column is SelectedIndex + 1. With index 1, the third row becomes
            ' user_pref("network.http.pipelining.maxrequests", 4);. Values are written without
            ' quotes, so true and the numbers end up as script literals.
            userJs.AppendLine("user_pref(""" & FirefoxPrefs(row, 0) & """, " & FirefoxPrefs(row, ComboBox10.SelectedIndex + 1) & ");")
        Next
        For Each profile As String In profiles
            ' The user's own user.js stays, its last line ended, and ours follows it: a preference's last value wins.
            Dim userJsFile As String = IO.Path.Combine(profile, "user.js")
            If IO.File.Exists(userJsFile) Then IO.File.WriteAllLines(userJsFile, IO.File.ReadAllLines(userJsFile))
            ' AppendAllText creates user.js if it is absent. Each run appends one more full block,
            ' and the newest block wins because it comes last.
            IO.File.AppendAllText(userJsFile, userJs.ToString())
        Next
        MsgBox("Mozilla Firefox is optimized.", MsgBoxStyle.Information)
    End Sub

    ''' <summary>
    ''' Removes the FirefoxPrefs names from every profile whatever values were written. The message
    ''' appears even when no profile exists.
    ''' </summary>
    Private Sub KryptonButton25_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles KryptonButton25.Click
        For Each profile As String In FirefoxProfiles()
            ' Take those preferences out of user.js, keeping the user's own, and out of prefs.js, where Firefox copies them when it runs.
            For Each prefsJs As String In New String() {IO.Path.Combine(profile, "user.js"), IO.Path.Combine(profile, "prefs.js")}
                If IO.File.Exists(prefsJs) Then
                    Dim kept As New List(Of String)
                    For Each line As String In IO.File.ReadAllLines(prefsJs)
                        Dim ours As Boolean = False
                        For row As Integer = 0 To FirefoxPrefs.GetUpperBound(0)
                            ' The closing quote and comma make the match exact. The prefix for
                            ' network.http.pipelining does not remove the line for
                            ' network.http.pipelining.maxrequests. A line is removed only if it
                            ' starts with exactly user_pref(" followed by the name, so one with
                            ' leading spaces or other spacing is kept.
                            ours = ours OrElse line.StartsWith("user_pref(""" & FirefoxPrefs(row, 0) & """,")
                        Next
                        If Not ours Then kept.Add(line)
                    Next
                    ' The file is rewritten even when no line was removed.
                    IO.File.WriteAllLines(prefsJs, kept.ToArray())
                End If
            Next
        Next
        MsgBox("The Mozilla Firefox tweaks are undone.", MsgBoxStyle.Information)
    End Sub
End Class
