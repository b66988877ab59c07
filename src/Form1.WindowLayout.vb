Partial Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.KryptonLinkLabel8.Location = New System.Drawing.Point(275, 13)
        Me.KryptonLinkLabel8.Name = "KryptonLinkLabel8"
        Me.KryptonLinkLabel8.Size = New System.Drawing.Size(170, 20)
        Me.KryptonLinkLabel8.TabIndex = 2
        Me.KryptonLinkLabel8.Values.Image = My.Resources.Resources.Downloadable
        Me.KryptonLinkLabel8.Values.Text = " http://www.tweaks.example"
        Me.KryptonButton4.Location = New System.Drawing.Point(38, 7)
        Me.KryptonButton4.Name = "KryptonButton4"
        Me.KryptonButton4.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Black
        Me.KryptonButton4.Size = New System.Drawing.Size(150, 34)
        Me.KryptonButton4.TabIndex = 1
        Me.KryptonButton4.Values.Image = My.Resources.Resources.Cancel1
        Me.KryptonButton4.Values.Text = " Close"
        Me.KryptonButton3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonButton3.Location = New System.Drawing.Point(526, 7)
        Me.KryptonButton3.Name = "KryptonButton3"
        Me.KryptonButton3.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.SparkleOrange
        Me.KryptonButton3.Size = New System.Drawing.Size(150, 34)
        Me.KryptonButton3.TabIndex = 0
        Me.KryptonButton3.Values.Image = My.Resources.Resources.Utilities
        Me.KryptonButton3.Values.Text = " Apply Tweaks"
        Me.KryptonPanel2.Controls.Add(Me.KryptonBorderEdge2)
        Me.KryptonPanel2.Controls.Add(Me.PictureBox2)
        Me.KryptonPanel2.Controls.Add(Me.Label2)
        Me.KryptonPanel2.Controls.Add(Me.Label1)
        Me.KryptonPanel2.Controls.Add(Me.KryptonLinkLabel9)
        Me.KryptonPanel2.Controls.Add(Me.KryptonLabel12)
        Me.KryptonPanel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanel2.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel2.Name = "KryptonPanel2"
        Me.KryptonPanel2.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundList
        Me.KryptonPanel2.Size = New System.Drawing.Size(712, 55)
        Me.KryptonPanel2.TabIndex = 0
        Me.KryptonBorderEdge2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.KryptonBorderEdge2.Location = New System.Drawing.Point(0, 54)
        Me.KryptonBorderEdge2.Name = "KryptonBorderEdge2"
        Me.KryptonBorderEdge2.Size = New System.Drawing.Size(712, 1)
        Me.KryptonBorderEdge2.Text = "KryptonBorderEdge2"
        Me.PictureBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Image = My.Resources.Resources.Paypal
        Me.PictureBox2.Location = New System.Drawing.Point(478, 25)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(76, 23)
        Me.PictureBox2.TabIndex = 4
        Me.PictureBox2.TabStop = False
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(493, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(45, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Donate:"
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label1.Location = New System.Drawing.Point(338, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(74, 16)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Version 3.0"
        Me.KryptonLinkLabel9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonLinkLabel9.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.KryptonLinkLabel9.Location = New System.Drawing.Point(585, 7)
        Me.KryptonLinkLabel9.Name = "KryptonLinkLabel9"
        Me.KryptonLinkLabel9.Size = New System.Drawing.Size(115, 38)
        Me.KryptonLinkLabel9.TabIndex = 1
        Me.KryptonLinkLabel9.Values.Image = My.Resources.Resources.Technical_Support
        Me.KryptonLinkLabel9.Values.Text = " Need Help?"
        Me.KryptonLabel12.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldPanel
        Me.KryptonLabel12.Location = New System.Drawing.Point(9, 7)
        Me.KryptonLabel12.Name = "KryptonLabel12"
        Me.KryptonLabel12.Size = New System.Drawing.Size(325, 38)
        Me.KryptonLabel12.TabIndex = 0
        Me.KryptonLabel12.Values.ExtraText = " by Sam Carter"
        Me.KryptonLabel12.Values.Image = My.Resources.Resources.Super_Effect
        Me.KryptonLabel12.Values.Text = " Gartalin Vista Force"
        Me.KryptonPanel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KryptonPanel3.Controls.Add(Me.KryptonBorderEdge3)
        Me.KryptonPanel3.Controls.Add(Me.b99)
        Me.KryptonPanel3.Controls.Add(Me.b9)
        Me.KryptonPanel3.Controls.Add(Me.b8)
        Me.KryptonPanel3.Controls.Add(Me.b7)
        Me.KryptonPanel3.Controls.Add(Me.b6)
        Me.KryptonPanel3.Controls.Add(Me.b5)
        Me.KryptonPanel3.Controls.Add(Me.b4)
        Me.KryptonPanel3.Controls.Add(Me.b3)
        Me.KryptonPanel3.Controls.Add(Me.b2)
        Me.KryptonPanel3.Controls.Add(Me.b1)
        Me.KryptonPanel3.Location = New System.Drawing.Point(0, 51)
        Me.KryptonPanel3.Name = "KryptonPanel3"
        Me.KryptonPanel3.PanelBackStyle = CType(53, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel3.Size = New System.Drawing.Size(209, 515)
        Me.KryptonPanel3.TabIndex = 82
        Me.KryptonBorderEdge3.Dock = System.Windows.Forms.DockStyle.Right
        Me.KryptonBorderEdge3.Location = New System.Drawing.Point(208, 0)
        Me.KryptonBorderEdge3.Name = "KryptonBorderEdge3"
        Me.KryptonBorderEdge3.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.KryptonBorderEdge3.Size = New System.Drawing.Size(1, 515)
        Me.KryptonBorderEdge3.Text = "KryptonBorderEdge3"
        Me.b99.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.b99.Location = New System.Drawing.Point(15, 459)
        Me.b99.Name = "b99"
        Me.b99.Size = New System.Drawing.Size(177, 40)
        Me.b99.TabIndex = 80
        Me.b99.Values.Image = My.Resources.Resources.Windows_Theme
        Me.b99.Values.Text = "Backup-Restore Center"
        Me.b9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.b9.Location = New System.Drawing.Point(15, 409)
        Me.b9.Name = "b9"
        Me.b9.Size = New System.Drawing.Size(177, 40)
        Me.b9.TabIndex = 79
        Me.b9.Values.Image = My.Resources.Resources.Utilities
        Me.b9.Values.Text = "Automatic Optimization"
        Me.b8.Location = New System.Drawing.Point(12, 337)
        Me.b8.Name = "b8"
        Me.b8.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.SparkleBlue
        Me.b8.Size = New System.Drawing.Size(184, 38)
        Me.b8.TabIndex = 78
        Me.b8.Values.Image = My.Resources.Resources.Settings
        Me.b8.Values.Text = "Useful Tools"
        Me.b7.Location = New System.Drawing.Point(12, 292)
        Me.b7.Name = "b7"
        Me.b7.Size = New System.Drawing.Size(184, 38)
        Me.b7.TabIndex = 77
        Me.b7.Values.Image = My.Resources.Resources.Run
        Me.b7.Values.Text = "Windows Utilities"
        Me.b6.Location = New System.Drawing.Point(12, 247)
        Me.b6.Name = "b6"
        Me.b6.Size = New System.Drawing.Size(184, 38)
        Me.b6.TabIndex = 76
        Me.b6.Values.Image = My.Resources.Resources.MSN
        Me.b6.Values.Text = "Windows Media Player"
        Me.b5.Location = New System.Drawing.Point(12, 201)
        Me.b5.Name = "b5"
        Me.b5.Size = New System.Drawing.Size(184, 38)
        Me.b5.TabIndex = 75
        Me.b5.Values.Image = My.Resources.Resources.Mozilla
        Me.b5.Values.Text = "Mozilla Firefox"
        Me.b4.Location = New System.Drawing.Point(12, 155)
        Me.b4.Name = "b4"
        Me.b4.Size = New System.Drawing.Size(184, 38)
        Me.b4.TabIndex = 74
        Me.b4.Values.Image = My.Resources.Resources.Internet_Explorer
        Me.b4.Values.Text = "Internet Explorer"
        Me.b3.Location = New System.Drawing.Point(12, 110)
        Me.b3.Name = "b3"
        Me.b3.Size = New System.Drawing.Size(184, 38)
        Me.b3.TabIndex = 72
        Me.b3.Values.Image = My.Resources.Resources.Power_of_Internet
        Me.b3.Values.Text = "Internet Optimizer"
        Me.b2.Location = New System.Drawing.Point(12, 65)
        Me.b2.Name = "b2"
        Me.b2.Size = New System.Drawing.Size(184, 38)
        Me.b2.TabIndex = 71
        Me.b2.Values.Image = My.Resources.Resources.DLL_File
        Me.b2.Values.Text = "Windows Tweaks"
        Me.b1.Location = New System.Drawing.Point(12, 20)
        Me.b1.Name = "b1"
        Me.b1.Size = New System.Drawing.Size(184, 38)
        Me.b1.TabIndex = 70
        Me.b1.Values.Image = My.Resources.Resources.Vista_Disk_Defragmenter
        Me.b1.Values.Text = "Performance Tweaks"
        Me.useful_tools_panel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.useful_tools_panel.BackColor = System.Drawing.Color.Transparent
        Me.useful_tools_panel.Controls.Add(Me.a9)
        Me.useful_tools_panel.Controls.Add(Me.a8)
        Me.useful_tools_panel.Controls.Add(Me.a7)
        Me.useful_tools_panel.Controls.Add(Me.a6)
        Me.useful_tools_panel.Controls.Add(Me.a5)
        Me.useful_tools_panel.Controls.Add(Me.a4)
        Me.useful_tools_panel.Controls.Add(Me.a3)
        Me.useful_tools_panel.Controls.Add(Me.a2)
        Me.useful_tools_panel.Controls.Add(Me.a1)
        Me.useful_tools_panel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.useful_tools_panel.Location = New System.Drawing.Point(209, 56)
        Me.useful_tools_panel.Name = "useful_tools_panel"
        Me.useful_tools_panel.Size = New System.Drawing.Size(498, 506)
        Me.useful_tools_panel.TabIndex = 81
        Me.a9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.a9.Location = New System.Drawing.Point(27, 445)
        Me.a9.Margin = New System.Windows.Forms.Padding(6)
        Me.a9.Name = "a9"
        Me.a9.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.SparkleOrange
        Me.a9.Size = New System.Drawing.Size(444, 40)
        Me.a9.TabIndex = 27
        Me.a9.Values.Text = "Handful power manager for laptops/netbooks"
        Me.a8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.a8.Location = New System.Drawing.Point(27, 392)
        Me.a8.Margin = New System.Windows.Forms.Padding(6)
        Me.a8.Name = "a8"
        Me.a8.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.SparkleOrange
        Me.a8.Size = New System.Drawing.Size(444, 40)
        Me.a8.TabIndex = 26
        Me.a8.Values.Text = "Easily schedule shutdowns"
        Me.a7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.a7.Location = New System.Drawing.Point(27, 339)
        Me.a7.Margin = New System.Windows.Forms.Padding(6)
        Me.a7.Name = "a7"
        Me.a7.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.SparkleOrange
        Me.a7.Size = New System.Drawing.Size(444, 40)
        Me.a7.TabIndex = 25
        Me.a7.Values.Text = "Manage Windows start up"
        Me.a6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.a6.Location = New System.Drawing.Point(27, 286)
        Me.a6.Margin = New System.Windows.Forms.Padding(6)
        Me.a6.Name = "a6"
        Me.a6.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.SparkleOrange
        Me.a6.Size = New System.Drawing.Size(444, 40)
        Me.a6.TabIndex = 24
        Me.a6.Values.Text = "Complete Windows services manager tool"
        Me.a5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.a5.Location = New System.Drawing.Point(27, 233)
        Me.a5.Margin = New System.Windows.Forms.Padding(6)
        Me.a5.Name = "a5"
        Me.a5.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.SparkleOrange
        Me.a5.Size = New System.Drawing.Size(444, 40)
        Me.a5.TabIndex = 23
        Me.a5.Values.Text = "Defrag && compact Windows registry"
        Me.a4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.a4.Location = New System.Drawing.Point(27, 180)
        Me.a4.Margin = New System.Windows.Forms.Padding(6)
        Me.a4.Name = "a4"
        Me.a4.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.SparkleOrange
        Me.a4.Size = New System.Drawing.Size(444, 40)
        Me.a4.TabIndex = 22
        Me.a4.Values.Text = "Intelligent PC cleaner for your computer"
        Me.a3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.a3.Location = New System.Drawing.Point(27, 127)
        Me.a3.Margin = New System.Windows.Forms.Padding(6)
        Me.a3.Name = "a3"
        Me.a3.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.SparkleOrange
        Me.a3.Size = New System.Drawing.Size(444, 40)
        Me.a3.TabIndex = 21
        Me.a3.Values.Text = "Smart RAM optimization utility"
        Me.a2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.a2.Location = New System.Drawing.Point(27, 74)
        Me.a2.Margin = New System.Windows.Forms.Padding(6)
        Me.a2.Name = "a2"
        Me.a2.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.SparkleOrange
        Me.a2.Size = New System.Drawing.Size(444, 40)
        Me.a2.TabIndex = 20
        Me.a2.Values.Text = "Advance CPU optimizer utility "
        Me.a1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.a1.Location = New System.Drawing.Point(27, 21)
        Me.a1.Margin = New System.Windows.Forms.Padding(6)
        Me.a1.Name = "a1"
        Me.a1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.SparkleOrange
        Me.a1.Size = New System.Drawing.Size(444, 40)
        Me.a1.TabIndex = 19
        Me.a1.Values.Text = "Fine tune your computer to play games faster"
        Me.WinUt.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WinUt.BackColor = System.Drawing.Color.Transparent
        Me.WinUt.Controls.Add(Me.KryptonButton24)
        Me.WinUt.Controls.Add(Me.KryptonButton23)
        Me.WinUt.Controls.Add(Me.KryptonButton19)
        Me.WinUt.Controls.Add(Me.KryptonButton20)
        Me.WinUt.Controls.Add(Me.KryptonButton21)
        Me.WinUt.Controls.Add(Me.KryptonButton22)
        Me.WinUt.Controls.Add(Me.KryptonButton15)
        Me.WinUt.Controls.Add(Me.KryptonButton16)
        Me.WinUt.Controls.Add(Me.KryptonButton17)
        Me.WinUt.Controls.Add(Me.KryptonButton18)
        Me.WinUt.Controls.Add(Me.KryptonButton11)
        Me.WinUt.Controls.Add(Me.KryptonButton12)
        Me.WinUt.Controls.Add(Me.KryptonButton13)
        Me.WinUt.Controls.Add(Me.KryptonButton14)
        Me.WinUt.Controls.Add(Me.KryptonButton10)
        Me.WinUt.Controls.Add(Me.KryptonButton9)
        Me.WinUt.Controls.Add(Me.KryptonButton8)
        Me.WinUt.Controls.Add(Me.KryptonButton7)
        Me.WinUt.Controls.Add(Me.KryptonHeader1)
        Me.WinUt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.WinUt.Location = New System.Drawing.Point(209, 56)
        Me.WinUt.Name = "WinUt"
        Me.WinUt.Size = New System.Drawing.Size(498, 506)
        Me.WinUt.TabIndex = 69
        Me.KryptonButton24.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.KryptonButton24.Location = New System.Drawing.Point(261, 403)
        Me.KryptonButton24.Name = "KryptonButton24"
        Me.KryptonButton24.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.SparkleOrange
        Me.KryptonButton24.Size = New System.Drawing.Size(187, 30)
        Me.KryptonButton24.TabIndex = 18
        Me.KryptonButton24.Values.Text = "Windows Disk CleanUp"
        Me.KryptonButton23.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.KryptonButton23.Location = New System.Drawing.Point(39, 403)
        Me.KryptonButton23.Name = "KryptonButton23"
        Me.KryptonButton23.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.SparkleOrange
        Me.KryptonButton23.Size = New System.Drawing.Size(187, 30)
        Me.KryptonButton23.TabIndex = 17
        Me.KryptonButton23.Values.Text = "DirectX Diagnose"
        Me.KryptonButton19.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.KryptonButton19.Location = New System.Drawing.Point(261, 363)
        Me.KryptonButton19.Name = "KryptonButton19"
        Me.KryptonButton19.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.SparkleOrange
        Me.KryptonButton19.Size = New System.Drawing.Size(187, 30)
        Me.KryptonButton19.TabIndex = 16
        Me.KryptonButton19.Values.Text = "Performace Monitor"
        Me.KryptonButton20.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.KryptonButton20.Location = New System.Drawing.Point(261, 322)
        Me.KryptonButton20.Name = "KryptonButton20"
        Me.KryptonButton20.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.SparkleOrange
        Me.KryptonButton20.Size = New System.Drawing.Size(187, 30)
        Me.KryptonButton20.TabIndex = 15
        Me.KryptonButton20.Values.Text = "Easy Of Access Center"
        Me.KryptonButton21.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.KryptonButton21.Location = New System.Drawing.Point(261, 284)
        Me.KryptonButton21.Name = "KryptonButton21"
        Me.KryptonButton21.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.SparkleOrange
        Me.KryptonButton21.Size = New System.Drawing.Size(187, 30)
        Me.KryptonButton21.TabIndex = 14
        Me.KryptonButton21.Values.Text = "Remote Desktop Connection"
        Me.KryptonButton22.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.KryptonButton22.Location = New System.Drawing.Point(261, 245)
        Me.KryptonButton22.Name = "KryptonButton22"
        Me.KryptonButton22.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.SparkleOrange
        Me.KryptonButton22.Size = New System.Drawing.Size(187, 30)
        Me.KryptonButton22.TabIndex = 13
        Me.KryptonButton22.Values.Text = "Color Management"
        Me.KryptonButton15.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.KryptonButton15.Location = New System.Drawing.Point(261, 205)
        Me.KryptonButton15.Name = "KryptonButton15"
        Me.KryptonButton15.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.SparkleOrange
        Me.KryptonButton15.Size = New System.Drawing.Size(187, 30)
        Me.KryptonButton15.TabIndex = 12
        Me.KryptonButton15.Values.Text = "DPI Scaling"
        Me.KryptonButton16.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.KryptonButton16.Location = New System.Drawing.Point(261, 167)
        Me.KryptonButton16.Name = "KryptonButton16"
        Me.KryptonButton16.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.SparkleOrange
        Me.KryptonButton16.Size = New System.Drawing.Size(187, 30)
        Me.KryptonButton16.TabIndex = 11
        Me.KryptonButton16.Values.Text = "Event Viewer"
        Me.KryptonButton17.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.KryptonButton17.Location = New System.Drawing.Point(262, 125)
        Me.KryptonButton17.Name = "KryptonButton17"
        Me.KryptonButton17.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.SparkleOrange
        Me.KryptonButton17.Size = New System.Drawing.Size(187, 30)
        Me.KryptonButton17.TabIndex = 10
        Me.KryptonButton17.Values.Text = "User Accounts"
        Me.KryptonButton18.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.KryptonButton18.Location = New System.Drawing.Point(262, 86)
        Me.KryptonButton18.Name = "KryptonButton18"
        Me.KryptonButton18.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.SparkleOrange
        Me.KryptonButton18.Size = New System.Drawing.Size(187, 30)
        Me.KryptonButton18.TabIndex = 9
        Me.KryptonButton18.Values.Text = "System Information"
        Me.KryptonButton11.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.KryptonButton11.Location = New System.Drawing.Point(39, 363)
        Me.KryptonButton11.Name = "KryptonButton11"
        Me.KryptonButton11.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.SparkleOrange
        Me.KryptonButton11.Size = New System.Drawing.Size(187, 30)
        Me.KryptonButton11.TabIndex = 8
        Me.KryptonButton11.Values.Text = "Remote Assistance"
        Me.KryptonButton12.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.KryptonButton12.Location = New System.Drawing.Point(39, 324)
        Me.KryptonButton12.Name = "KryptonButton12"
        Me.KryptonButton12.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.SparkleOrange
        Me.KryptonButton12.Size = New System.Drawing.Size(187, 30)
        Me.KryptonButton12.TabIndex = 7
        Me.KryptonButton12.Values.Text = "Advance System Properties"
        Me.KryptonButton13.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.KryptonButton13.Location = New System.Drawing.Point(39, 284)
        Me.KryptonButton13.Name = "KryptonButton13"
        Me.KryptonButton13.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.SparkleOrange
        Me.KryptonButton13.Size = New System.Drawing.Size(187, 30)
        Me.KryptonButton13.TabIndex = 6
        Me.KryptonButton13.Values.Text = "Optional Feautures"
        Me.KryptonButton14.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.KryptonButton14.Location = New System.Drawing.Point(39, 245)
        Me.KryptonButton14.Name = "KryptonButton14"
        Me.KryptonButton14.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.SparkleOrange
        Me.KryptonButton14.Size = New System.Drawing.Size(187, 30)
        Me.KryptonButton14.TabIndex = 5
        Me.KryptonButton14.Values.Text = "Check Disk"
        Me.KryptonButton10.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.KryptonButton10.Location = New System.Drawing.Point(39, 205)
        Me.KryptonButton10.Name = "KryptonButton10"
        Me.KryptonButton10.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.SparkleOrange
        Me.KryptonButton10.Size = New System.Drawing.Size(187, 30)
        Me.KryptonButton10.TabIndex = 4
        Me.KryptonButton10.Values.Text = "System Configuration"
        Me.KryptonButton9.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.KryptonButton9.Location = New System.Drawing.Point(39, 165)
        Me.KryptonButton9.Name = "KryptonButton9"
        Me.KryptonButton9.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.SparkleOrange
        Me.KryptonButton9.Size = New System.Drawing.Size(187, 30)
        Me.KryptonButton9.TabIndex = 3
        Me.KryptonButton9.Values.Text = "System Backup"
        Me.KryptonButton8.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.KryptonButton8.Location = New System.Drawing.Point(39, 125)
        Me.KryptonButton8.Name = "KryptonButton8"
        Me.KryptonButton8.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.SparkleOrange
        Me.KryptonButton8.Size = New System.Drawing.Size(187, 30)
        Me.KryptonButton8.TabIndex = 2
        Me.KryptonButton8.Values.Text = "Registry Editor"
        Me.KryptonButton7.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.KryptonButton7.Location = New System.Drawing.Point(39, 86)
        Me.KryptonButton7.Name = "KryptonButton7"
        Me.KryptonButton7.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.SparkleOrange
        Me.KryptonButton7.Size = New System.Drawing.Size(187, 30)
        Me.KryptonButton7.TabIndex = 1
        Me.KryptonButton7.Values.Text = "Windows Disk Defrag"
        Me.KryptonHeader1.Location = New System.Drawing.Point(15, 15)
        Me.KryptonHeader1.Name = "KryptonHeader1"
        Me.KryptonHeader1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.SparkleOrange
        Me.KryptonHeader1.Size = New System.Drawing.Size(249, 33)
        Me.KryptonHeader1.TabIndex = 0
        Me.KryptonHeader1.Values.Description = ""
        Me.KryptonHeader1.Values.Heading = " Useful Windows Utilities"
        Me.KryptonHeader1.Values.Image = My.Resources.Resources.GoLtrHS
        Me.ImageList2.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.ImageList2.ImageSize = New System.Drawing.Size(32, 32)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(712, 611)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(728, 649)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Gartalin Vista Force"
        Me.PerfPan.ResumeLayout(False)
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox26.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.IntBoost.ResumeLayout(False)
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.WMP.ResumeLayout(False)
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox31.PerformLayout()
        Me.IntExp.ResumeLayout(False)
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox30.ResumeLayout(False)
        Me.GroupBox30.PerformLayout()
        Me.SysPan.ResumeLayout(False)
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MozFir.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox27.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        CType(Me.KryptonPanel4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel4.ResumeLayout(False)
        Me.KryptonPanel4.PerformLayout()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel2.ResumeLayout(False)
        Me.KryptonPanel2.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel3.ResumeLayout(False)
        Me.KryptonPanel3.PerformLayout()
        Me.useful_tools_panel.ResumeLayout(False)
        Me.WinUt.ResumeLayout(False)
        Me.WinUt.PerformLayout()
        Me.ResumeLayout(False)
    End Sub

#End Region

End Class
