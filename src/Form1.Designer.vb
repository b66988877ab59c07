<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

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
        Me.components = New System.ComponentModel.Container
        Me.ToolStripkryptonlabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.ToolStripkryptonlabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.PerfPan = New System.Windows.Forms.Panel
        Me.KryptonCheckButton2 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.KryptonCheckButton1 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.GroupBox26 = New System.Windows.Forms.GroupBox
        Me.kryptonCheckBox39 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.kryptonRadioButton6 = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton
        Me.kryptonRadioButton4 = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.kryptonCheckBox1 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.kryptonCheckBox2 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.kryptonCheckBox3 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.kryptonlabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.ComboBox6 = New System.Windows.Forms.ComboBox
        Me.ComboBox8 = New System.Windows.Forms.ComboBox
        Me.kryptonlabel22 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.kryptonlabel20 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.ComboBox5 = New System.Windows.Forms.ComboBox
        Me.kryptonCheckBox22 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptonlabel53 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.NumericUpDown11 = New System.Windows.Forms.NumericUpDown
        Me.kryptonlabel24 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.kryptonlabel26 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.kryptonRadioButton5 = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton
        Me.kryptonRadioButton3 = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton
        Me.kryptonRadioButton2 = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton
        Me.kryptonRadioButton1 = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.kryptonCheckBox34 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptonCheckBox33 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptonCheckBox32 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptonCheckBox5 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptonCheckBox6 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptonCheckBox12 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptonCheckBox11 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptonCheckBox4 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptonCheckBox38 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.IntBoost = New System.Windows.Forms.Panel
        Me.GroupBox25 = New System.Windows.Forms.GroupBox
        Me.KryptonButton6 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonButton5 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.kryptonlabel27 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.KryptonButton26 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.ComboBox7 = New System.Windows.Forms.ComboBox
        Me.kryptonlabel23 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.kryptonCheckBox7 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.kryptonCheckBox36 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptonCheckBox35 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptonCheckBox30 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptonCheckBox58 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptonCheckBox51 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.kryptonCheckBox29 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptonCheckBox28 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptonCheckBox26 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptonCheckBox25 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptonCheckBox24 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptonCheckBox23 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.GroupBox22 = New System.Windows.Forms.GroupBox
        Me.NumericUpDown8 = New System.Windows.Forms.NumericUpDown
        Me.kryptonlabel21 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.GroupBox18 = New System.Windows.Forms.GroupBox
        Me.ComboBox9 = New System.Windows.Forms.ComboBox
        Me.kryptonlabel19 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.GroupBox21 = New System.Windows.Forms.GroupBox
        Me.KryptonButton1 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.kryptonCheckBox15 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptonCheckBox13 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptonCheckBox19 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptonCheckBox14 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptonCheckBox18 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptonCheckBox21 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.GroupBox19 = New System.Windows.Forms.GroupBox
        Me.kryptonCheckBox10 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptonCheckBox8 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.WMP = New System.Windows.Forms.Panel
        Me.GroupBox31 = New System.Windows.Forms.GroupBox
        Me.kryptonCheckBox31 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptonCheckBox57 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptonCheckBox54 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptonCheckBox67 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptonCheckBox70 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptonCheckBox69 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptonCheckBox68 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptonCheckBox64 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptonCheckBox66 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptonCheckBox65 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptonCheckBox63 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptonCheckBox62 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptonCheckBox61 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.IntExp = New System.Windows.Forms.Panel
        Me.GroupBox20 = New System.Windows.Forms.GroupBox
        Me.kryptonlabel11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.NumericUpDown5 = New System.Windows.Forms.NumericUpDown
        Me.GroupBox30 = New System.Windows.Forms.GroupBox
        Me.kryptonCheckBox37 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptonCheckBox20 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptonCheckBox55 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptonCheckBox56 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptonCheckBox27 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptonCheckBox59 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptonCheckBox52 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptonCheckBox53 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptonCheckBox50 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptonCheckBox49 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.SysPan = New System.Windows.Forms.Panel
        Me.KryptonCheckButton4 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.KryptonCheckButton3 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.kryptonlabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.kryptonlabel13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.kryptonCheckBox9 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.kryptonCheckBox16 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptonCheckBox17 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.kryptonlabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.kryptonlabel10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.kryptonlabel9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown
        Me.kryptonlabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown4 = New System.Windows.Forms.NumericUpDown
        Me.kryptonlabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.kryptonlabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.kryptonlabel14 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.kryptonlabel15 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.NumericUpDown6 = New System.Windows.Forms.NumericUpDown
        Me.kryptonlabel17 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.NumericUpDown7 = New System.Windows.Forms.NumericUpDown
        Me.kryptonlabel16 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.MozFir = New System.Windows.Forms.Panel
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.KryptonButton25 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonLabel25 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.GroupBox27 = New System.Windows.Forms.GroupBox
        Me.KryptonButton2 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.kryptonlabel30 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.kryptonlabel29 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.ComboBox10 = New System.Windows.Forms.ComboBox
        Me.kryptonlabel28 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.KryptonPanel4 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.KryptonBorderEdge1 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
        Me.KryptonLinkLabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
        Me.KryptonButton4 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonButton3 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonPanel2 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.KryptonBorderEdge2 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.KryptonLinkLabel9 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
        Me.KryptonLabel12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonPanel3 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.KryptonBorderEdge3 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
        Me.b99 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.b9 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.b8 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.b7 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.b6 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.b5 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.b4 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.b3 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.b2 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.b1 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.useful_tools_panel = New System.Windows.Forms.Panel
        Me.a9 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.a8 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.a7 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.a6 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.a5 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.a4 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.a3 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.a2 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.a1 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.WinUt = New System.Windows.Forms.Panel
        Me.KryptonButton24 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonButton23 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonButton19 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonButton20 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonButton21 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonButton22 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonButton15 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonButton16 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonButton17 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonButton18 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonButton11 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonButton12 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonButton13 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonButton14 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonButton10 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonButton9 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonButton8 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonButton7 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonHeader1 = New ComponentFactory.Krypton.Toolkit.KryptonHeader
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.PerfPan.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.IntBoost.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.WMP.SuspendLayout()
        Me.GroupBox31.SuspendLayout()
        Me.IntExp.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox30.SuspendLayout()
        Me.SysPan.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox14.SuspendLayout()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox16.SuspendLayout()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MozFir.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox27.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        CType(Me.KryptonPanel4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel4.SuspendLayout()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel2.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel3.SuspendLayout()
        Me.useful_tools_panel.SuspendLayout()
        Me.WinUt.SuspendLayout()
        Me.SuspendLayout()
        'ToolStripkryptonlabel2
        Me.ToolStripkryptonlabel2.Location = New System.Drawing.Point(0, 0)
        Me.ToolStripkryptonlabel2.Name = "ToolStripkryptonlabel2"
        Me.ToolStripkryptonlabel2.Size = New System.Drawing.Size(40, 34)
        Me.ToolStripkryptonlabel2.TabIndex = 0
        Me.ToolStripkryptonlabel2.Values.Text = "           "
        'ToolStripkryptonlabel1
        Me.ToolStripkryptonlabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ToolStripkryptonlabel1.ForeColor = System.Drawing.Color.Navy
        Me.ToolStripkryptonlabel1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStripkryptonlabel1.Name = "ToolStripkryptonlabel1"
        Me.ToolStripkryptonlabel1.Size = New System.Drawing.Size(302, 34)
        Me.ToolStripkryptonlabel1.TabIndex = 0
        Me.ToolStripkryptonlabel1.Values.Text = "                    Get the ultimate pc performance                    "
        'PerfPan
        Me.PerfPan.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PerfPan.BackColor = System.Drawing.Color.Transparent
        Me.PerfPan.Controls.Add(Me.KryptonCheckButton2)
        Me.PerfPan.Controls.Add(Me.KryptonCheckButton1)
        Me.PerfPan.Controls.Add(Me.GroupBox26)
        Me.PerfPan.Controls.Add(Me.GroupBox1)
        Me.PerfPan.Controls.Add(Me.GroupBox13)
        Me.PerfPan.Controls.Add(Me.GroupBox8)
        Me.PerfPan.Controls.Add(Me.GroupBox10)
        Me.PerfPan.Controls.Add(Me.GroupBox17)
        Me.PerfPan.Controls.Add(Me.GroupBox11)
        Me.PerfPan.Controls.Add(Me.GroupBox9)
        Me.PerfPan.Controls.Add(Me.GroupBox6)
        Me.PerfPan.Controls.Add(Me.GroupBox12)
        Me.PerfPan.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.PerfPan.Location = New System.Drawing.Point(209, 56)
        Me.PerfPan.Name = "PerfPan"
        Me.PerfPan.Size = New System.Drawing.Size(498, 506)
        Me.PerfPan.TabIndex = 63
        'KryptonCheckButton2
        Me.KryptonCheckButton2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.KryptonCheckButton2.Location = New System.Drawing.Point(256, 7)
        Me.KryptonCheckButton2.Name = "KryptonCheckButton2"
        Me.KryptonCheckButton2.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.SparkleBlue
        Me.KryptonCheckButton2.Size = New System.Drawing.Size(176, 30)
        Me.KryptonCheckButton2.TabIndex = 59
        Me.KryptonCheckButton2.Values.Image = My.Resources.Resources.Vista_Disk_Defragmenter
        Me.KryptonCheckButton2.Values.Text = "Performance Tweaks II"
        'KryptonCheckButton1
        Me.KryptonCheckButton1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.KryptonCheckButton1.Location = New System.Drawing.Point(61, 7)
        Me.KryptonCheckButton1.Name = "KryptonCheckButton1"
        Me.KryptonCheckButton1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.SparkleBlue
        Me.KryptonCheckButton1.Size = New System.Drawing.Size(176, 30)
        Me.KryptonCheckButton1.TabIndex = 58
        Me.KryptonCheckButton1.Values.Image = My.Resources.Resources.Vista_Disk_Defragmenter
        Me.KryptonCheckButton1.Values.Text = "Performance Tweaks I"
        'GroupBox26
        Me.GroupBox26.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox26.Controls.Add(Me.kryptonCheckBox39)
        Me.GroupBox26.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox26.ForeColor = System.Drawing.Color.Indigo
        Me.GroupBox26.Location = New System.Drawing.Point(6, 432)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(485, 55)
        Me.GroupBox26.TabIndex = 58
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "Folder Windows And Desktop"
        'kryptonCheckBox39
        Me.kryptonCheckBox39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonCheckBox39.ForeColor = System.Drawing.Color.White
        Me.kryptonCheckBox39.Location = New System.Drawing.Point(18, 22)
        Me.kryptonCheckBox39.Name = "kryptonCheckBox39"
        Me.kryptonCheckBox39.Size = New System.Drawing.Size(345, 20)
        Me.kryptonCheckBox39.TabIndex = 0
        Me.kryptonCheckBox39.Values.Text = "Launch Folder Windows and Desktop in a Separate Process"
        'GroupBox1
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.kryptonRadioButton6)
        Me.GroupBox1.Controls.Add(Me.kryptonRadioButton4)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Indigo
        Me.GroupBox1.Location = New System.Drawing.Point(215, 366)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(276, 60)
        Me.GroupBox1.TabIndex = 44
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Optimize Memory Usage For:"
        'kryptonRadioButton6
        Me.kryptonRadioButton6.ForeColor = System.Drawing.Color.White
        Me.kryptonRadioButton6.Location = New System.Drawing.Point(23, 24)
        Me.kryptonRadioButton6.Name = "kryptonRadioButton6"
        Me.kryptonRadioButton6.Size = New System.Drawing.Size(90, 20)
        Me.kryptonRadioButton6.TabIndex = 52
        Me.kryptonRadioButton6.Values.Text = "Applications"
        'kryptonRadioButton4
        Me.kryptonRadioButton4.ForeColor = System.Drawing.Color.White
        Me.kryptonRadioButton4.Location = New System.Drawing.Point(131, 24)
        Me.kryptonRadioButton4.Name = "kryptonRadioButton4"
        Me.kryptonRadioButton4.Size = New System.Drawing.Size(98, 20)
        Me.kryptonRadioButton4.TabIndex = 51
        Me.kryptonRadioButton4.Values.Text = "System Cache"
        'GroupBox13
        Me.GroupBox13.Controls.Add(Me.kryptonCheckBox1)
        Me.GroupBox13.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox13.ForeColor = System.Drawing.Color.Indigo
        Me.GroupBox13.Location = New System.Drawing.Point(6, 366)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(204, 60)
        Me.GroupBox13.TabIndex = 56
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Core System Performance"
        'kryptonCheckBox1
        Me.kryptonCheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonCheckBox1.ForeColor = System.Drawing.Color.White
        Me.kryptonCheckBox1.Location = New System.Drawing.Point(18, 23)
        Me.kryptonCheckBox1.Name = "kryptonCheckBox1"
        Me.kryptonCheckBox1.Size = New System.Drawing.Size(159, 20)
        Me.kryptonCheckBox1.TabIndex = 0
        Me.kryptonCheckBox1.Values.Text = "Disable Executive Paging"
        'GroupBox8
        Me.GroupBox8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox8.Controls.Add(Me.kryptonCheckBox2)
        Me.GroupBox8.Controls.Add(Me.ComboBox1)
        Me.GroupBox8.Controls.Add(Me.kryptonCheckBox3)
        Me.GroupBox8.Controls.Add(Me.ComboBox2)
        Me.GroupBox8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox8.ForeColor = System.Drawing.Color.Indigo
        Me.GroupBox8.Location = New System.Drawing.Point(6, 275)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(485, 80)
        Me.GroupBox8.TabIndex = 53
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Prefetcher - Superfetcher Optimization"
        'kryptonCheckBox2
        Me.kryptonCheckBox2.ForeColor = System.Drawing.Color.White
        Me.kryptonCheckBox2.Location = New System.Drawing.Point(18, 23)
        Me.kryptonCheckBox2.Name = "kryptonCheckBox2"
        Me.kryptonCheckBox2.Size = New System.Drawing.Size(142, 20)
        Me.kryptonCheckBox2.TabIndex = 1
        Me.kryptonCheckBox2.Values.Text = "Enable Prefetcher For:"
        'ComboBox1
        Me.ComboBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ComboBox1.ForeColor = System.Drawing.Color.Black
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Application launch only", "Boot only", "Application launch and boot"})
        Me.ComboBox1.Location = New System.Drawing.Point(180, 21)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(289, 22)
        Me.ComboBox1.TabIndex = 6
        'kryptonCheckBox3
        Me.kryptonCheckBox3.ForeColor = System.Drawing.Color.White
        Me.kryptonCheckBox3.Location = New System.Drawing.Point(18, 51)
        Me.kryptonCheckBox3.Name = "kryptonCheckBox3"
        Me.kryptonCheckBox3.Size = New System.Drawing.Size(156, 20)
        Me.kryptonCheckBox3.TabIndex = 2
        Me.kryptonCheckBox3.Values.Text = "Enable Superfetcher For:"
        'ComboBox2
        Me.ComboBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ComboBox2.ForeColor = System.Drawing.Color.Black
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"Application launch only", "Boot only", "Application launch and boot"})
        Me.ComboBox2.Location = New System.Drawing.Point(180, 49)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(289, 22)
        Me.ComboBox2.TabIndex = 9
        'GroupBox10
        Me.GroupBox10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox10.Controls.Add(Me.kryptonlabel2)
        Me.GroupBox10.Controls.Add(Me.ComboBox3)
        Me.GroupBox10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox10.ForeColor = System.Drawing.Color.Indigo
        Me.GroupBox10.Location = New System.Drawing.Point(6, 205)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(485, 54)
        Me.GroupBox10.TabIndex = 54
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Master File Table (MFT)"
        'kryptonlabel2
        Me.kryptonlabel2.ForeColor = System.Drawing.Color.White
        Me.kryptonlabel2.Location = New System.Drawing.Point(17, 23)
        Me.kryptonlabel2.Name = "kryptonlabel2"
        Me.kryptonlabel2.Size = New System.Drawing.Size(90, 20)
        Me.kryptonlabel2.TabIndex = 0
        Me.kryptonlabel2.Values.Text = "Optimize MFT:"
        'ComboBox3
        Me.ComboBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ComboBox3.ForeColor = System.Drawing.Color.Black
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"Small MFT zone (12.5% of the volume)", "Medium MFT zone (25% of the volume)", "Large MFT zone (37.5% of the volume)", "Maximum MFT zone (50% of the volume)"})
        Me.ComboBox3.Location = New System.Drawing.Point(142, 22)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(327, 22)
        Me.ComboBox3.TabIndex = 1
        'GroupBox17
        Me.GroupBox17.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox17.Controls.Add(Me.TextBox4)
        Me.GroupBox17.Controls.Add(Me.TextBox3)
        Me.GroupBox17.Controls.Add(Me.ComboBox6)
        Me.GroupBox17.Controls.Add(Me.ComboBox8)
        Me.GroupBox17.Controls.Add(Me.kryptonlabel22)
        Me.GroupBox17.Controls.Add(Me.kryptonlabel20)
        Me.GroupBox17.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox17.ForeColor = System.Drawing.Color.Indigo
        Me.GroupBox17.Location = New System.Drawing.Point(6, 114)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(485, 83)
        Me.GroupBox17.TabIndex = 57
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "CD\DVD ROM Tweak"
        'TextBox4
        Me.TextBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.TextBox4.ForeColor = System.Drawing.Color.Black
        Me.TextBox4.Location = New System.Drawing.Point(179, 51)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox4.Size = New System.Drawing.Size(59, 22)
        Me.TextBox4.TabIndex = 37
        Me.TextBox4.Text = "0"
        'TextBox3
        Me.TextBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.TextBox3.ForeColor = System.Drawing.Color.Black
        Me.TextBox3.Location = New System.Drawing.Point(180, 21)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox3.Size = New System.Drawing.Size(59, 22)
        Me.TextBox3.TabIndex = 36
        Me.TextBox3.Text = "0"
        'ComboBox6
        Me.ComboBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ComboBox6.ForeColor = System.Drawing.Color.Black
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Items.AddRange(New Object() {"128 KB", "256 KB", "512 KB", "1024 KB", "2048 KB"})
        Me.ComboBox6.Location = New System.Drawing.Point(253, 20)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(216, 22)
        Me.ComboBox6.TabIndex = 34
        'ComboBox8
        Me.ComboBox8.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboBox8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ComboBox8.ForeColor = System.Drawing.Color.Black
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Items.AddRange(New Object() {"128 KB", "256 KB", "512 KB", "1024 KB", "2048 KB"})
        Me.ComboBox8.Location = New System.Drawing.Point(253, 51)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(216, 22)
        Me.ComboBox8.TabIndex = 35
        'kryptonlabel22
        Me.kryptonlabel22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonlabel22.ForeColor = System.Drawing.Color.White
        Me.kryptonlabel22.Location = New System.Drawing.Point(11, 53)
        Me.kryptonlabel22.Name = "kryptonlabel22"
        Me.kryptonlabel22.Size = New System.Drawing.Size(149, 20)
        Me.kryptonlabel22.TabIndex = 39
        Me.kryptonlabel22.Values.Text = "CD\DVD ROM Cache Size"
        'kryptonlabel20
        Me.kryptonlabel20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonlabel20.ForeColor = System.Drawing.Color.White
        Me.kryptonlabel20.Location = New System.Drawing.Point(11, 24)
        Me.kryptonlabel20.Name = "kryptonlabel20"
        Me.kryptonlabel20.Size = New System.Drawing.Size(161, 20)
        Me.kryptonlabel20.TabIndex = 38
        Me.kryptonlabel20.Values.Text = "CD\DVD ROM Prefetch Size"
        'GroupBox11
        Me.GroupBox11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox11.Controls.Add(Me.TextBox1)
        Me.GroupBox11.Controls.Add(Me.ComboBox5)
        Me.GroupBox11.Controls.Add(Me.kryptonCheckBox22)
        Me.GroupBox11.Controls.Add(Me.kryptonlabel53)
        Me.GroupBox11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox11.ForeColor = System.Drawing.Color.Indigo
        Me.GroupBox11.Location = New System.Drawing.Point(6, 47)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(485, 52)
        Me.GroupBox11.TabIndex = 55
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "System Cache Optimization"
        'TextBox1
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.Black
        Me.TextBox1.Location = New System.Drawing.Point(180, 20)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox1.Size = New System.Drawing.Size(62, 22)
        Me.TextBox1.TabIndex = 32
        Me.TextBox1.Text = "0"
        'ComboBox5
        Me.ComboBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ComboBox5.ForeColor = System.Drawing.Color.Black
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {"System cache pool: Windows default", "System cache pool: maximum size"})
        Me.ComboBox5.Location = New System.Drawing.Point(284, 20)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox5.Size = New System.Drawing.Size(185, 22)
        Me.ComboBox5.TabIndex = 33
        'kryptonCheckBox22
        Me.kryptonCheckBox22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonCheckBox22.ForeColor = System.Drawing.Color.White
        Me.kryptonCheckBox22.Location = New System.Drawing.Point(18, 23)
        Me.kryptonCheckBox22.Name = "kryptonCheckBox22"
        Me.kryptonCheckBox22.Size = New System.Drawing.Size(154, 20)
        Me.kryptonCheckBox22.TabIndex = 0
        Me.kryptonCheckBox22.Values.Text = "Optimize I/O Page Limit"
        'kryptonlabel53
        Me.kryptonlabel53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonlabel53.ForeColor = System.Drawing.Color.White
        Me.kryptonlabel53.Location = New System.Drawing.Point(245, 23)
        Me.kryptonlabel53.Name = "kryptonlabel53"
        Me.kryptonlabel53.Size = New System.Drawing.Size(29, 20)
        Me.kryptonlabel53.TabIndex = 34
        Me.kryptonlabel53.Values.Text = "MB"
        'GroupBox9
        Me.GroupBox9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox9.Controls.Add(Me.ComboBox4)
        Me.GroupBox9.Controls.Add(Me.NumericUpDown11)
        Me.GroupBox9.Controls.Add(Me.kryptonlabel24)
        Me.GroupBox9.Controls.Add(Me.kryptonlabel26)
        Me.GroupBox9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox9.ForeColor = System.Drawing.Color.Indigo
        Me.GroupBox9.Location = New System.Drawing.Point(6, 48)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(485, 59)
        Me.GroupBox9.TabIndex = 8
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Second Level Data Cache Set"
        'ComboBox4
        Me.ComboBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox4.DropDownWidth = 240
        Me.ComboBox4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ComboBox4.ForeColor = System.Drawing.Color.Black
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"128 KB", "256 KB", "512 KB", "1024 KB", "2048 KB", "4096 KB"})
        Me.ComboBox4.Location = New System.Drawing.Point(235, 21)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox4.Size = New System.Drawing.Size(234, 22)
        Me.ComboBox4.TabIndex = 31
        'NumericUpDown11
        Me.NumericUpDown11.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.NumericUpDown11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.NumericUpDown11.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown11.Location = New System.Drawing.Point(128, 22)
        Me.NumericUpDown11.Maximum = New Decimal(New Integer() {8192, 0, 0, 0})
        Me.NumericUpDown11.Name = "NumericUpDown11"
        Me.NumericUpDown11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown11.Size = New System.Drawing.Size(69, 22)
        Me.NumericUpDown11.TabIndex = 1
        Me.NumericUpDown11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'kryptonlabel24
        Me.kryptonlabel24.ForeColor = System.Drawing.Color.White
        Me.kryptonlabel24.Location = New System.Drawing.Point(11, 23)
        Me.kryptonlabel24.Name = "kryptonlabel24"
        Me.kryptonlabel24.Size = New System.Drawing.Size(116, 20)
        Me.kryptonlabel24.TabIndex = 0
        Me.kryptonlabel24.Values.Text = "L2 Data Cache Size:"
        'kryptonlabel26
        Me.kryptonlabel26.ForeColor = System.Drawing.Color.White
        Me.kryptonlabel26.Location = New System.Drawing.Point(197, 23)
        Me.kryptonlabel26.Name = "kryptonlabel26"
        Me.kryptonlabel26.Size = New System.Drawing.Size(25, 20)
        Me.kryptonlabel26.TabIndex = 2
        Me.kryptonlabel26.Values.Text = "KB"
        'GroupBox6
        Me.GroupBox6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox6.Controls.Add(Me.kryptonRadioButton5)
        Me.GroupBox6.Controls.Add(Me.kryptonRadioButton3)
        Me.GroupBox6.Controls.Add(Me.kryptonRadioButton2)
        Me.GroupBox6.Controls.Add(Me.kryptonRadioButton1)
        Me.GroupBox6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox6.ForeColor = System.Drawing.Color.Indigo
        Me.GroupBox6.Location = New System.Drawing.Point(6, 115)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(485, 134)
        Me.GroupBox6.TabIndex = 7
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Cpu Priority Control"
        'kryptonRadioButton5
        Me.kryptonRadioButton5.ForeColor = System.Drawing.Color.White
        Me.kryptonRadioButton5.Location = New System.Drawing.Point(18, 102)
        Me.kryptonRadioButton5.Name = "kryptonRadioButton5"
        Me.kryptonRadioButton5.Size = New System.Drawing.Size(336, 20)
        Me.kryptonRadioButton5.TabIndex = 4
        Me.kryptonRadioButton5.Values.Text = "Foreground applications will have the best response time."
        'kryptonRadioButton3
        Me.kryptonRadioButton3.ForeColor = System.Drawing.Color.White
        Me.kryptonRadioButton3.Location = New System.Drawing.Point(18, 48)
        Me.kryptonRadioButton3.Name = "kryptonRadioButton3"
        Me.kryptonRadioButton3.Size = New System.Drawing.Size(291, 20)
        Me.kryptonRadioButton3.TabIndex = 2
        Me.kryptonRadioButton3.Values.Text = "Background applications will be more responsive."
        'kryptonRadioButton2
        Me.kryptonRadioButton2.ForeColor = System.Drawing.Color.White
        Me.kryptonRadioButton2.Location = New System.Drawing.Point(18, 75)
        Me.kryptonRadioButton2.Name = "kryptonRadioButton2"
        Me.kryptonRadioButton2.Size = New System.Drawing.Size(290, 20)
        Me.kryptonRadioButton2.TabIndex = 1
        Me.kryptonRadioButton2.Values.Text = "Foreground applications will be more responsive." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        'kryptonRadioButton1
        Me.kryptonRadioButton1.ForeColor = System.Drawing.Color.White
        Me.kryptonRadioButton1.Location = New System.Drawing.Point(18, 21)
        Me.kryptonRadioButton1.Name = "kryptonRadioButton1"
        Me.kryptonRadioButton1.Size = New System.Drawing.Size(397, 20)
        Me.kryptonRadioButton1.TabIndex = 0
        Me.kryptonRadioButton1.Values.Text = "Foreground and background applications will have the same priority."
        'GroupBox12
        Me.GroupBox12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox12.Controls.Add(Me.kryptonCheckBox34)
        Me.GroupBox12.Controls.Add(Me.kryptonCheckBox33)
        Me.GroupBox12.Controls.Add(Me.kryptonCheckBox32)
        Me.GroupBox12.Controls.Add(Me.kryptonCheckBox5)
        Me.GroupBox12.Controls.Add(Me.kryptonCheckBox6)
        Me.GroupBox12.Controls.Add(Me.kryptonCheckBox12)
        Me.GroupBox12.Controls.Add(Me.kryptonCheckBox11)
        Me.GroupBox12.Controls.Add(Me.kryptonCheckBox4)
        Me.GroupBox12.Controls.Add(Me.kryptonCheckBox38)
        Me.GroupBox12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox12.ForeColor = System.Drawing.Color.Indigo
        Me.GroupBox12.Location = New System.Drawing.Point(6, 253)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(485, 246)
        Me.GroupBox12.TabIndex = 57
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Miscellaneous"
        'kryptonCheckBox34
        Me.kryptonCheckBox34.ForeColor = System.Drawing.Color.White
        Me.kryptonCheckBox34.Location = New System.Drawing.Point(18, 191)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
    End Sub
End Class
