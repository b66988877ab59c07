Partial Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'kryptonCheckBox61
        '
        Me.kryptonCheckBox61.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonCheckBox61.ForeColor = System.Drawing.Color.White
        Me.kryptonCheckBox61.Location = New System.Drawing.Point(29, 85)
        Me.kryptonCheckBox61.Name = "kryptonCheckBox61"
        Me.kryptonCheckBox61.Size = New System.Drawing.Size(169, 20)
        Me.kryptonCheckBox61.TabIndex = 1
        Me.kryptonCheckBox61.Values.Text = "Disable Metadata Retrieval"
        '
        'IntExp
        '
        Me.IntExp.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.IntExp.BackColor = System.Drawing.Color.Transparent
        Me.IntExp.Controls.Add(Me.GroupBox20)
        Me.IntExp.Controls.Add(Me.GroupBox30)
        Me.IntExp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.IntExp.Location = New System.Drawing.Point(209, 56)
        Me.IntExp.Name = "IntExp"
        Me.IntExp.Size = New System.Drawing.Size(498, 506)
        Me.IntExp.TabIndex = 63
        '
        'GroupBox20
        '
        Me.GroupBox20.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox20.Controls.Add(Me.kryptonlabel11)
        Me.GroupBox20.Controls.Add(Me.NumericUpDown5)
        Me.GroupBox20.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox20.ForeColor = System.Drawing.Color.Indigo
        Me.GroupBox20.Location = New System.Drawing.Point(15, 369)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(464, 70)
        Me.GroupBox20.TabIndex = 25
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Maximum Connections"
        '
        'kryptonlabel11
        '
        Me.kryptonlabel11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonlabel11.ForeColor = System.Drawing.Color.White
        Me.kryptonlabel11.Location = New System.Drawing.Point(18, 29)
        Me.kryptonlabel11.Name = "kryptonlabel11"
        Me.kryptonlabel11.Size = New System.Drawing.Size(289, 20)
        Me.kryptonlabel11.TabIndex = 11
        Me.kryptonlabel11.Values.Text = "Maximum Internet Explorer Connections Per Server "
        '
        'NumericUpDown5
        '
        Me.NumericUpDown5.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.NumericUpDown5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.NumericUpDown5.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown5.Location = New System.Drawing.Point(328, 28)
        Me.NumericUpDown5.Maximum = New Decimal(New Integer() {64, 0, 0, 0})
        Me.NumericUpDown5.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown5.Name = "NumericUpDown5"
        Me.NumericUpDown5.Size = New System.Drawing.Size(72, 22)
        Me.NumericUpDown5.TabIndex = 12
        Me.NumericUpDown5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown5.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'GroupBox30
        '
        Me.GroupBox30.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.GroupBox30.Controls.Add(Me.kryptonCheckBox37)
        Me.GroupBox30.Controls.Add(Me.kryptonCheckBox20)
        Me.GroupBox30.Controls.Add(Me.kryptonCheckBox55)
        Me.GroupBox30.Controls.Add(Me.kryptonCheckBox56)
        Me.GroupBox30.Controls.Add(Me.kryptonCheckBox27)
        Me.GroupBox30.Controls.Add(Me.kryptonCheckBox59)
        Me.GroupBox30.Controls.Add(Me.kryptonCheckBox52)
        Me.GroupBox30.Controls.Add(Me.kryptonCheckBox53)
        Me.GroupBox30.Controls.Add(Me.kryptonCheckBox50)
        Me.GroupBox30.Controls.Add(Me.kryptonCheckBox49)
        Me.GroupBox30.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox30.ForeColor = System.Drawing.Color.Indigo
        Me.GroupBox30.Location = New System.Drawing.Point(13, 21)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(476, 333)
        Me.GroupBox30.TabIndex = 24
        Me.GroupBox30.TabStop = False
        Me.GroupBox30.Text = "Internet Explorer Tweaks"
        '
        'kryptonCheckBox37
        '
        Me.kryptonCheckBox37.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonCheckBox37.ForeColor = System.Drawing.Color.White
        Me.kryptonCheckBox37.Location = New System.Drawing.Point(25, 288)
        Me.kryptonCheckBox37.Name = "kryptonCheckBox37"
        Me.kryptonCheckBox37.Size = New System.Drawing.Size(239, 20)
        Me.kryptonCheckBox37.TabIndex = 16
        Me.kryptonCheckBox37.Values.Text = "Show Menu Bar Above Navigation Area"
        '
        'kryptonCheckBox20
        '
        Me.kryptonCheckBox20.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonCheckBox20.ForeColor = System.Drawing.Color.White
        Me.kryptonCheckBox20.Location = New System.Drawing.Point(25, 259)
        Me.kryptonCheckBox20.Name = "kryptonCheckBox20"
        Me.kryptonCheckBox20.Size = New System.Drawing.Size(230, 20)
        Me.kryptonCheckBox20.TabIndex = 15
        Me.kryptonCheckBox20.Values.Text = "Turn Off Automatic-Complete Feature"
        '
        'kryptonCheckBox55
        '
        Me.kryptonCheckBox55.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonCheckBox55.ForeColor = System.Drawing.Color.White
        Me.kryptonCheckBox55.Location = New System.Drawing.Point(25, 230)
        Me.kryptonCheckBox55.Name = "kryptonCheckBox55"
        Me.kryptonCheckBox55.Size = New System.Drawing.Size(170, 20)
        Me.kryptonCheckBox55.TabIndex = 14
        Me.kryptonCheckBox55.Values.Text = "Disable Automatic Delivery"
        '
        'kryptonCheckBox56
        '
        Me.kryptonCheckBox56.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonCheckBox56.ForeColor = System.Drawing.Color.White
        Me.kryptonCheckBox56.Location = New System.Drawing.Point(25, 202)
        Me.kryptonCheckBox56.Name = "kryptonCheckBox56"
        Me.kryptonCheckBox56.Size = New System.Drawing.Size(109, 20)
        Me.kryptonCheckBox56.TabIndex = 13
        Me.kryptonCheckBox56.Values.Text = "Show Menu Bar"
        '
        'kryptonCheckBox27
        '
        Me.kryptonCheckBox27.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonCheckBox27.ForeColor = System.Drawing.Color.White
        Me.kryptonCheckBox27.Location = New System.Drawing.Point(25, 174)
        Me.kryptonCheckBox27.Name = "kryptonCheckBox27"
        Me.kryptonCheckBox27.Size = New System.Drawing.Size(166, 20)
        Me.kryptonCheckBox27.TabIndex = 11
        Me.kryptonCheckBox27.Values.Text = "Disable Password Caching"
        '
        'kryptonCheckBox59
        '
        Me.kryptonCheckBox59.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonCheckBox59.ForeColor = System.Drawing.Color.White
        Me.kryptonCheckBox59.Location = New System.Drawing.Point(25, 90)
        Me.kryptonCheckBox59.Name = "kryptonCheckBox59"
        Me.kryptonCheckBox59.Size = New System.Drawing.Size(155, 20)
        Me.kryptonCheckBox59.TabIndex = 10
        Me.kryptonCheckBox59.Values.Text = "Disable Search Assistant"
        '
        'kryptonCheckBox52
        '
        Me.kryptonCheckBox52.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonCheckBox52.ForeColor = System.Drawing.Color.White
        Me.kryptonCheckBox52.Location = New System.Drawing.Point(25, 118)
        Me.kryptonCheckBox52.Name = "kryptonCheckBox52"
        Me.kryptonCheckBox52.Size = New System.Drawing.Size(233, 20)
        Me.kryptonCheckBox52.TabIndex = 3
        Me.kryptonCheckBox52.Values.Text = "Open PopUps New Pages In New Tabs"
        '
        'kryptonCheckBox53
        '
        Me.kryptonCheckBox53.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonCheckBox53.ForeColor = System.Drawing.Color.White
        Me.kryptonCheckBox53.Location = New System.Drawing.Point(25, 146)
        Me.kryptonCheckBox53.Name = "kryptonCheckBox53"
        Me.kryptonCheckBox53.Size = New System.Drawing.Size(190, 20)
        Me.kryptonCheckBox53.TabIndex = 4
        Me.kryptonCheckBox53.Values.Text = "Delete Temporary Files On Exit"
        '
        'kryptonCheckBox50
        '
        Me.kryptonCheckBox50.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonCheckBox50.ForeColor = System.Drawing.Color.White
        Me.kryptonCheckBox50.Location = New System.Drawing.Point(25, 61)
        Me.kryptonCheckBox50.Name = "kryptonCheckBox50"
        Me.kryptonCheckBox50.Size = New System.Drawing.Size(172, 20)
        Me.kryptonCheckBox50.TabIndex = 1
        Me.kryptonCheckBox50.Values.Text = "Disable Scheduled Updates"
        '
        'kryptonCheckBox49
        '
        Me.kryptonCheckBox49.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonCheckBox49.ForeColor = System.Drawing.Color.White
        Me.kryptonCheckBox49.Location = New System.Drawing.Point(25, 33)
        Me.kryptonCheckBox49.Name = "kryptonCheckBox49"
        Me.kryptonCheckBox49.Size = New System.Drawing.Size(172, 20)
        Me.kryptonCheckBox49.TabIndex = 0
        Me.kryptonCheckBox49.Values.Text = "Disable Automatic Updates"
        '
        'SysPan
        '
        Me.SysPan.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SysPan.BackColor = System.Drawing.Color.Transparent
        Me.SysPan.Controls.Add(Me.KryptonCheckButton4)
        Me.SysPan.Controls.Add(Me.KryptonCheckButton3)
        Me.SysPan.Controls.Add(Me.GroupBox4)
        Me.SysPan.Controls.Add(Me.GroupBox15)
        Me.SysPan.Controls.Add(Me.GroupBox14)
        Me.SysPan.Controls.Add(Me.GroupBox16)
        Me.SysPan.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.SysPan.Location = New System.Drawing.Point(209, 56)
        Me.SysPan.Name = "SysPan"
        Me.SysPan.Size = New System.Drawing.Size(498, 506)
        Me.SysPan.TabIndex = 63
        '
        'KryptonCheckButton4
        '
        Me.KryptonCheckButton4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.KryptonCheckButton4.Location = New System.Drawing.Point(253, 15)
        Me.KryptonCheckButton4.Name = "KryptonCheckButton4"
        Me.KryptonCheckButton4.PaletteMode = CType(11, ComponentFactory.Krypton.Toolkit.PaletteMode)
        Me.KryptonCheckButton4.Size = New System.Drawing.Size(174, 29)
        Me.KryptonCheckButton4.TabIndex = 59
        Me.KryptonCheckButton4.Values.Image = Global.CyreVik.My.Resources.Resources.DLL_File
        Me.KryptonCheckButton4.Values.Text = "Windows Tweaks II"
        '
        'KryptonCheckButton3
        '
        Me.KryptonCheckButton3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.KryptonCheckButton3.Location = New System.Drawing.Point(65, 15)
        Me.KryptonCheckButton3.Name = "KryptonCheckButton3"
        Me.KryptonCheckButton3.PaletteMode = CType(11, ComponentFactory.Krypton.Toolkit.PaletteMode)
        Me.KryptonCheckButton3.Size = New System.Drawing.Size(174, 29)
        Me.KryptonCheckButton3.TabIndex = 58
        Me.KryptonCheckButton3.Values.Image = Global.CyreVik.My.Resources.Resources.DLL_File
        Me.KryptonCheckButton3.Values.Text = "Windows Tweaks I"
        '
        'GroupBox15
        '
        Me.GroupBox15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox15.Controls.Add(Me.kryptonlabel1)
        Me.GroupBox15.Controls.Add(Me.kryptonlabel13)
        Me.GroupBox15.Controls.Add(Me.kryptonCheckBox9)
        Me.GroupBox15.Controls.Add(Me.NumericUpDown1)
        Me.GroupBox15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox15.ForeColor = System.Drawing.Color.Indigo
        Me.GroupBox15.Location = New System.Drawing.Point(12, 65)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(483, 85)
        Me.GroupBox15.TabIndex = 57
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Start Menu Tweaks"
        '
        'kryptonlabel1
        '
        Me.kryptonlabel1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonlabel1.ForeColor = System.Drawing.Color.White
        Me.kryptonlabel1.Location = New System.Drawing.Point(32, 54)
        Me.kryptonlabel1.Name = "kryptonlabel1"
        Me.kryptonlabel1.Size = New System.Drawing.Size(112, 20)
        Me.kryptonlabel1.TabIndex = 48
        Me.kryptonlabel1.Values.Text = "Show Menu Delay:"
        '
        'kryptonlabel13
        '
        Me.kryptonlabel13.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonlabel13.ForeColor = System.Drawing.Color.White
        Me.kryptonlabel13.Location = New System.Drawing.Point(217, 53)
        Me.kryptonlabel13.Name = "kryptonlabel13"
        Me.kryptonlabel13.Size = New System.Drawing.Size(39, 20)
        Me.kryptonlabel13.TabIndex = 56
        Me.kryptonlabel13.Values.Text = "msec"
        '
        'kryptonCheckBox9
        '
        Me.kryptonCheckBox9.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonCheckBox9.ForeColor = System.Drawing.Color.White
        Me.kryptonCheckBox9.Location = New System.Drawing.Point(27, 25)
        Me.kryptonCheckBox9.Name = "kryptonCheckBox9"
        Me.kryptonCheckBox9.Size = New System.Drawing.Size(180, 20)
        Me.kryptonCheckBox9.TabIndex = 47
        Me.kryptonCheckBox9.Values.Text = "Speed Up Start Menu Search"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.NumericUpDown1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.NumericUpDown1.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown1.Location = New System.Drawing.Point(152, 52)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {4000, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown1.Size = New System.Drawing.Size(63, 22)
        Me.NumericUpDown1.TabIndex = 49
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown1.Value = New Decimal(New Integer() {400, 0, 0, 0})
        '
        'GroupBox14
        '
        Me.GroupBox14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox14.Controls.Add(Me.kryptonCheckBox16)
        Me.GroupBox14.Controls.Add(Me.kryptonCheckBox17)
        Me.GroupBox14.Controls.Add(Me.kryptonlabel5)
        Me.GroupBox14.Controls.Add(Me.kryptonlabel10)
        Me.GroupBox14.Controls.Add(Me.kryptonlabel9)
        Me.GroupBox14.Controls.Add(Me.NumericUpDown3)
        Me.GroupBox14.Controls.Add(Me.kryptonlabel8)
        Me.GroupBox14.Controls.Add(Me.NumericUpDown2)
        Me.GroupBox14.Controls.Add(Me.NumericUpDown4)
        Me.GroupBox14.Controls.Add(Me.kryptonlabel7)
        Me.GroupBox14.Controls.Add(Me.kryptonlabel6)
        Me.GroupBox14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox14.ForeColor = System.Drawing.Color.Indigo
        Me.GroupBox14.Location = New System.Drawing.Point(12, 272)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(483, 178)
        Me.GroupBox14.TabIndex = 46
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Shutdown Tweaks"
        '
        'kryptonCheckBox16
        '
        Me.kryptonCheckBox16.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonCheckBox16.ForeColor = System.Drawing.Color.White
        Me.kryptonCheckBox16.Location = New System.Drawing.Point(27, 51)
        Me.kryptonCheckBox16.Name = "kryptonCheckBox16"
        Me.kryptonCheckBox16.Size = New System.Drawing.Size(172, 20)
        Me.kryptonCheckBox16.TabIndex = 89
        Me.kryptonCheckBox16.Values.Text = "Clear Pagefile At Shutdown"
        '
        'kryptonCheckBox17
        '
        Me.kryptonCheckBox17.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonCheckBox17.ForeColor = System.Drawing.Color.White
        Me.kryptonCheckBox17.Location = New System.Drawing.Point(27, 28)
        Me.kryptonCheckBox17.Name = "kryptonCheckBox17"
        Me.kryptonCheckBox17.Size = New System.Drawing.Size(103, 20)
        Me.kryptonCheckBox17.TabIndex = 88
        Me.kryptonCheckBox17.Values.Text = "AutoEnd Tasks "
        '
        'kryptonlabel5
        '
        Me.kryptonlabel5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonlabel5.ForeColor = System.Drawing.Color.White
        Me.kryptonlabel5.Location = New System.Drawing.Point(32, 86)
        Me.kryptonlabel5.Name = "kryptonlabel5"
        Me.kryptonlabel5.Size = New System.Drawing.Size(154, 20)
        Me.kryptonlabel5.TabIndex = 3
        Me.kryptonlabel5.Values.Text = "Hung Application Timeout "
        '
        'kryptonlabel10
        '
        Me.kryptonlabel10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonlabel10.ForeColor = System.Drawing.Color.White
        Me.kryptonlabel10.Location = New System.Drawing.Point(309, 142)
        Me.kryptonlabel10.Name = "kryptonlabel10"
        Me.kryptonlabel10.Size = New System.Drawing.Size(39, 20)
        Me.kryptonlabel10.TabIndex = 10
        Me.kryptonlabel10.Values.Text = "msec"
        '
        'kryptonlabel9
        '
        Me.kryptonlabel9.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonlabel9.ForeColor = System.Drawing.Color.White
        Me.kryptonlabel9.Location = New System.Drawing.Point(309, 114)
        Me.kryptonlabel9.Name = "kryptonlabel9"
        Me.kryptonlabel9.Size = New System.Drawing.Size(39, 20)
        Me.kryptonlabel9.TabIndex = 9
        Me.kryptonlabel9.Values.Text = "msec"
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.NumericUpDown3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.NumericUpDown3.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown3.Location = New System.Drawing.Point(235, 141)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {60000, 0, 0, 0})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Size = New System.Drawing.Size(72, 22)
        Me.NumericUpDown3.TabIndex = 8
        Me.NumericUpDown3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown3.Value = New Decimal(New Integer() {20000, 0, 0, 0})
        '
        'kryptonlabel8
        '
        Me.kryptonlabel8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonlabel8.ForeColor = System.Drawing.Color.White
        Me.kryptonlabel8.Location = New System.Drawing.Point(32, 142)
        Me.kryptonlabel8.Name = "kryptonlabel8"
        Me.kryptonlabel8.Size = New System.Drawing.Size(162, 20)
        Me.kryptonlabel8.TabIndex = 7
        Me.kryptonlabel8.Values.Text = "Wait To Kill Service Timeout"
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.NumericUpDown2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.NumericUpDown2.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown2.Location = New System.Drawing.Point(235, 87)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {60000, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown2.Size = New System.Drawing.Size(72, 22)
        Me.NumericUpDown2.TabIndex = 2
        Me.NumericUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown2.Value = New Decimal(New Integer() {5000, 0, 0, 0})
        '
        'NumericUpDown4
        '
        Me.NumericUpDown4.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.NumericUpDown4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.NumericUpDown4.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown4.Location = New System.Drawing.Point(235, 113)
        Me.NumericUpDown4.Maximum = New Decimal(New Integer() {60000, 0, 0, 0})
        Me.NumericUpDown4.Name = "NumericUpDown4"
        Me.NumericUpDown4.Size = New System.Drawing.Size(72, 22)
        Me.NumericUpDown4.TabIndex = 6
        Me.NumericUpDown4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown4.Value = New Decimal(New Integer() {20000, 0, 0, 0})
        '
        'kryptonlabel7
        '
        Me.kryptonlabel7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonlabel7.ForeColor = System.Drawing.Color.White
        Me.kryptonlabel7.Location = New System.Drawing.Point(309, 88)
        Me.kryptonlabel7.Name = "kryptonlabel7"
        Me.kryptonlabel7.Size = New System.Drawing.Size(39, 20)
        Me.kryptonlabel7.TabIndex = 5
        Me.kryptonlabel7.Values.Text = "msec"
        '
        'kryptonlabel6
        '
        Me.kryptonlabel6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonlabel6.ForeColor = System.Drawing.Color.White
        Me.kryptonlabel6.Location = New System.Drawing.Point(32, 114)
        Me.kryptonlabel6.Name = "kryptonlabel6"
        Me.kryptonlabel6.Size = New System.Drawing.Size(186, 20)
        Me.kryptonlabel6.TabIndex = 4
        Me.kryptonlabel6.Values.Text = "Wait To Kill Application Timeout "
        '
        'GroupBox16
        '
        Me.GroupBox16.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox16.Controls.Add(Me.kryptonlabel14)
        Me.GroupBox16.Controls.Add(Me.kryptonlabel15)
        Me.GroupBox16.Controls.Add(Me.NumericUpDown6)
        Me.GroupBox16.Controls.Add(Me.kryptonlabel17)
        Me.GroupBox16.Controls.Add(Me.NumericUpDown7)
        Me.GroupBox16.Controls.Add(Me.kryptonlabel16)
        Me.GroupBox16.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox16.ForeColor = System.Drawing.Color.Indigo
        Me.GroupBox16.Location = New System.Drawing.Point(12, 163)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(483, 96)
        Me.GroupBox16.TabIndex = 45
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Additional Critical\Delayed Worker Threads Tweak"
        '
        'kryptonlabel14
        '
        Me.kryptonlabel14.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonlabel14.ForeColor = System.Drawing.Color.White
        Me.kryptonlabel14.Location = New System.Drawing.Point(17, 29)
        Me.kryptonlabel14.Name = "kryptonlabel14"
        Me.kryptonlabel14.Size = New System.Drawing.Size(197, 20)
        Me.kryptonlabel14.TabIndex = 17
        Me.kryptonlabel14.Values.Text = "Additional Critical Worker Threads "
        '
        'kryptonlabel15
        '
        Me.kryptonlabel15.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonlabel15.ForeColor = System.Drawing.Color.White
        Me.kryptonlabel15.Location = New System.Drawing.Point(17, 60)
        Me.kryptonlabel15.Name = "kryptonlabel15"
        Me.kryptonlabel15.Size = New System.Drawing.Size(204, 20)
        Me.kryptonlabel15.TabIndex = 18
        Me.kryptonlabel15.Values.Text = "Additional Delayed Worker Threads "
        '
        'NumericUpDown6
        '
        Me.NumericUpDown6.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.NumericUpDown6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.NumericUpDown6.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown6.Location = New System.Drawing.Point(234, 27)
        Me.NumericUpDown6.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown6.Name = "NumericUpDown6"
        Me.NumericUpDown6.Size = New System.Drawing.Size(72, 22)
        Me.NumericUpDown6.TabIndex = 19
        Me.NumericUpDown6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'kryptonlabel17
        '
        Me.kryptonlabel17.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonlabel17.ForeColor = System.Drawing.Color.White
        Me.kryptonlabel17.Location = New System.Drawing.Point(309, 61)
        Me.kryptonlabel17.Name = "kryptonlabel17"
        Me.kryptonlabel17.Size = New System.Drawing.Size(47, 20)
        Me.kryptonlabel17.TabIndex = 23
        Me.kryptonlabel17.Values.Text = "entries"
        '
        'NumericUpDown7
        '
        Me.NumericUpDown7.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.NumericUpDown7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.NumericUpDown7.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown7.Location = New System.Drawing.Point(234, 58)
        Me.NumericUpDown7.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown7.Name = "NumericUpDown7"
        Me.NumericUpDown7.Size = New System.Drawing.Size(72, 22)
        Me.NumericUpDown7.TabIndex = 20
        Me.NumericUpDown7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'kryptonlabel16
        '
        Me.kryptonlabel16.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonlabel16.ForeColor = System.Drawing.Color.White
        Me.kryptonlabel16.Location = New System.Drawing.Point(309, 30)
        Me.kryptonlabel16.Name = "kryptonlabel16"
        Me.kryptonlabel16.Size = New System.Drawing.Size(47, 20)
        Me.kryptonlabel16.TabIndex = 22
        Me.kryptonlabel16.Values.Text = "entries"
        '
        'MozFir
        '
        Me.MozFir.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MozFir.BackColor = System.Drawing.Color.Transparent
        Me.MozFir.Controls.Add(Me.GroupBox2)
        Me.MozFir.Controls.Add(Me.GroupBox27)
        Me.MozFir.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.MozFir.Location = New System.Drawing.Point(209, 56)
        Me.MozFir.Name = "MozFir"
        Me.MozFir.Size = New System.Drawing.Size(498, 506)
        Me.MozFir.TabIndex = 66
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.KryptonButton25)
        Me.GroupBox2.Controls.Add(Me.KryptonLabel25)
        Me.GroupBox2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Indigo
        Me.GroupBox2.Location = New System.Drawing.Point(12, 404)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(477, 87)
        Me.GroupBox2.TabIndex = 53
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Undo tweaks (Mozilla Firefox must be closed)"
        '
        'KryptonButton25
        '
        Me.KryptonButton25.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.KryptonButton25.Location = New System.Drawing.Point(316, 36)
        Me.KryptonButton25.Name = "KryptonButton25"
        Me.KryptonButton25.PaletteMode = CType(11, ComponentFactory.Krypton.Toolkit.PaletteMode)
        Me.KryptonButton25.Size = New System.Drawing.Size(130, 30)
        Me.KryptonButton25.TabIndex = 52
        Me.KryptonButton25.Values.Image = Global.CyreVik.My.Resources.Resources.GoLtrHS
        Me.KryptonButton25.Values.Text = " Undo Tweaks"
        '
        'KryptonLabel25
        '
        Me.KryptonLabel25.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.KryptonLabel25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.KryptonLabel25.ForeColor = System.Drawing.Color.White
        Me.KryptonLabel25.Location = New System.Drawing.Point(29, 32)
        Me.KryptonLabel25.Name = "KryptonLabel25"
        Me.KryptonLabel25.Size = New System.Drawing.Size(269, 36)
        Me.KryptonLabel25.TabIndex = 50
        Me.KryptonLabel25.Values.Text = "Push the following button, if you want to undo " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Mozilla Firefox t" &
    "weaks, made by CyreVik."
        '
        'GroupBox27
        '
        Me.GroupBox27.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox27.Controls.Add(Me.KryptonButton2)
        Me.GroupBox27.Controls.Add(Me.KryptonLabel4)
        Me.GroupBox27.Controls.Add(Me.KryptonLabel3)
        Me.GroupBox27.Controls.Add(Me.PictureBox1)
        Me.GroupBox27.Controls.Add(Me.kryptonlabel30)
        Me.GroupBox27.Controls.Add(Me.kryptonlabel29)
        Me.GroupBox27.Controls.Add(Me.ComboBox10)
        Me.GroupBox27.Controls.Add(Me.kryptonlabel28)
        Me.GroupBox27.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox27.ForeColor = System.Drawing.Color.Indigo
        Me.GroupBox27.Location = New System.Drawing.Point(12, 18)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(477, 376)
        Me.GroupBox27.TabIndex = 45
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = "Mozilla Firefox Optimize"
        '
        'KryptonButton2
        '
        Me.KryptonButton2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.KryptonButton2.Location = New System.Drawing.Point(157, 320)
        Me.KryptonButton2.Name = "KryptonButton2"
        Me.KryptonButton2.PaletteMode = CType(11, ComponentFactory.Krypton.Toolkit.PaletteMode)
        Me.KryptonButton2.Size = New System.Drawing.Size(162, 33)
        Me.KryptonButton2.TabIndex = 52
        Me.KryptonButton2.Values.Image = Global.CyreVik.My.Resources.Resources.GoLtrHS
        Me.KryptonButton2.Values.Text = " Apply Tweaks!"
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.KryptonLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.KryptonLabel4.ForeColor = System.Drawing.Color.White
        Me.KryptonLabel4.Location = New System.Drawing.Point(26, 203)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(118, 20)
        Me.KryptonLabel4.TabIndex = 51
        Me.KryptonLabel4.Values.Text = "Select optimization:"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.KryptonLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.KryptonLabel3.ForeColor = System.Drawing.Color.White
        Me.KryptonLabel3.Location = New System.Drawing.Point(95, 43)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(282, 36)
        Me.KryptonLabel3.TabIndex = 50
        Me.KryptonLabel3.Values.Text = "This section will help you optimize Mozilla Firefox," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "              to run at maximum" &
    " performance!"
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.PictureBox1.Image = Global.CyreVik.My.Resources.Resources.MSN
        Me.PictureBox1.Location = New System.Drawing.Point(45, 133)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox1.TabIndex = 49
        Me.PictureBox1.TabStop = False
        '
        'kryptonlabel30
        '
        Me.kryptonlabel30.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.kryptonlabel30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonlabel30.ForeColor = System.Drawing.Color.White
        Me.kryptonlabel30.Location = New System.Drawing.Point(71, 146)
        Me.kryptonlabel30.Name = "kryptonlabel30"
        Me.kryptonlabel30.Size = New System.Drawing.Size(259, 20)
        Me.kryptonlabel30.TabIndex = 48
        Me.kryptonlabel30.Values.Text = "Fast connection = DSL, Cable, T1, T3 or better"
        '
        'kryptonlabel29
        '
        Me.kryptonlabel29.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.kryptonlabel29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonlabel29.ForeColor = System.Drawing.Color.White
        Me.kryptonlabel29.Location = New System.Drawing.Point(71, 121)
        Me.kryptonlabel29.Name = "kryptonlabel29"
        Me.kryptonlabel29.Size = New System.Drawing.Size(334, 20)
        Me.kryptonlabel29.TabIndex = 47
        Me.kryptonlabel29.Values.Text = "Fast computer = 1 Ghz Cpu or better, 512MB Ram or better"
        '
        'ComboBox10
        '
        Me.ComboBox10.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ComboBox10.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboBox10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox10.DropDownWidth = 240
        Me.ComboBox10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ComboBox10.ForeColor = System.Drawing.Color.Black
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Items.AddRange(New Object() {"Fast computer, fast connection", "Fast computer, slow connection", "Slow computer, fast connection", "Slow computer, slow connection"})
        Me.ComboBox10.Location = New System.Drawing.Point(159, 202)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox10.Size = New System.Drawing.Size(282, 21)
        Me.ComboBox10.TabIndex = 46
        '
        'kryptonlabel28
        '
        Me.kryptonlabel28.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.kryptonlabel28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonlabel28.ForeColor = System.Drawing.Color.White
        Me.kryptonlabel28.Location = New System.Drawing.Point(73, 255)
        Me.kryptonlabel28.Name = "kryptonlabel28"
        Me.kryptonlabel28.Size = New System.Drawing.Size(330, 20)
        Me.kryptonlabel28.TabIndex = 44
        Me.kryptonlabel28.Values.Text = "Remember to close mozilla firefox before applying tweaks!"
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonPanel1.Controls.Add(Me.KryptonPanel4)
        Me.KryptonPanel1.Controls.Add(Me.KryptonPanel2)
        Me.KryptonPanel1.Controls.Add(Me.KryptonPanel3)
        Me.KryptonPanel1.Controls.Add(Me.useful_tools_panel)
        Me.KryptonPanel1.Controls.Add(Me.PerfPan)
        Me.KryptonPanel1.Controls.Add(Me.WinUt)
        Me.KryptonPanel1.Controls.Add(Me.SysPan)
        Me.KryptonPanel1.Controls.Add(Me.WMP)
        Me.KryptonPanel1.Controls.Add(Me.MozFir)
        Me.KryptonPanel1.Controls.Add(Me.IntExp)
        Me.KryptonPanel1.Controls.Add(Me.IntBoost)
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PanelBackStyle = CType(63, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel1.Size = New System.Drawing.Size(712, 611)
        Me.KryptonPanel1.TabIndex = 75
        '
        'KryptonPanel4
        '
        Me.KryptonPanel4.Controls.Add(Me.KryptonBorderEdge1)
        Me.KryptonPanel4.Controls.Add(Me.KryptonLinkLabel8)
        Me.KryptonPanel4.Controls.Add(Me.KryptonButton4)
        Me.KryptonPanel4.Controls.Add(Me.KryptonButton3)
        Me.KryptonPanel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.KryptonPanel4.Location = New System.Drawing.Point(0, 563)
        Me.KryptonPanel4.Name = "KryptonPanel4"
        Me.KryptonPanel4.PanelBackStyle = CType(0, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel4.Size = New System.Drawing.Size(712, 48)
        Me.KryptonPanel4.TabIndex = 67
        '
        'KryptonBorderEdge1
        '
        Me.KryptonBorderEdge1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonBorderEdge1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonBorderEdge1.Name = "KryptonBorderEdge1"
        Me.KryptonBorderEdge1.Size = New System.Drawing.Size(712, 1)
        Me.KryptonBorderEdge1.Text = "KryptonBorderEdge1"
        '
        'KryptonLinkLabel8
        '
        Me.KryptonLinkLabel8.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.KryptonLinkLabel8.LabelStyle = CType(2, ComponentFactory.Krypton.Toolkit.LabelStyle)
    End Sub
End Class
