<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TrackBar10 = New System.Windows.Forms.TrackBar()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TrackBar9 = New System.Windows.Forms.TrackBar()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TrackBar8 = New System.Windows.Forms.TrackBar()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TrackBar7 = New System.Windows.Forms.TrackBar()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TrackBar13 = New System.Windows.Forms.TrackBar()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TrackBar12 = New System.Windows.Forms.TrackBar()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TrackBar11 = New System.Windows.Forms.TrackBar()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.TrackBar16 = New System.Windows.Forms.TrackBar()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TrackBar15 = New System.Windows.Forms.TrackBar()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TrackBar14 = New System.Windows.Forms.TrackBar()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.TrackBar19 = New System.Windows.Forms.TrackBar()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.TrackBar18 = New System.Windows.Forms.TrackBar()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.TrackBar17 = New System.Windows.Forms.TrackBar()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.TrackBar22 = New System.Windows.Forms.TrackBar()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.TrackBar21 = New System.Windows.Forms.TrackBar()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.TrackBar20 = New System.Windows.Forms.TrackBar()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.TrackBar24 = New System.Windows.Forms.TrackBar()
        Me.TrackBar25 = New System.Windows.Forms.TrackBar()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.TrackBar23 = New System.Windows.Forms.TrackBar()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.TrackBar28 = New System.Windows.Forms.TrackBar()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.TrackBar27 = New System.Windows.Forms.TrackBar()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.TrackBar26 = New System.Windows.Forms.TrackBar()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.TrackBar31 = New System.Windows.Forms.TrackBar()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.TrackBar30 = New System.Windows.Forms.TrackBar()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.TrackBar29 = New System.Windows.Forms.TrackBar()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TrackBar6 = New System.Windows.Forms.TrackBar()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TrackBar5 = New System.Windows.Forms.TrackBar()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TrackBar4 = New System.Windows.Forms.TrackBar()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TrackBar3 = New System.Windows.Forms.TrackBar()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TrackBar2 = New System.Windows.Forms.TrackBar()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.TrackBar41 = New System.Windows.Forms.TrackBar()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.TrackBar40 = New System.Windows.Forms.TrackBar()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.TrackBar39 = New System.Windows.Forms.TrackBar()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.TrackBar38 = New System.Windows.Forms.TrackBar()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.TrackBar37 = New System.Windows.Forms.TrackBar()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.TrackBar36 = New System.Windows.Forms.TrackBar()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.TrackBar35 = New System.Windows.Forms.TrackBar()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.TrackBar34 = New System.Windows.Forms.TrackBar()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.TrackBar33 = New System.Windows.Forms.TrackBar()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.TrackBar32 = New System.Windows.Forms.TrackBar()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.TrackBar54 = New System.Windows.Forms.TrackBar()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.TrackBar53 = New System.Windows.Forms.TrackBar()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.TrackBar52 = New System.Windows.Forms.TrackBar()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.TrackBar51 = New System.Windows.Forms.TrackBar()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.TrackBar50 = New System.Windows.Forms.TrackBar()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.TrackBar49 = New System.Windows.Forms.TrackBar()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.TrackBar48 = New System.Windows.Forms.TrackBar()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.TrackBar47 = New System.Windows.Forms.TrackBar()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.TrackBar46 = New System.Windows.Forms.TrackBar()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.TrackBar45 = New System.Windows.Forms.TrackBar()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.TrackBar44 = New System.Windows.Forms.TrackBar()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.TrackBar43 = New System.Windows.Forms.TrackBar()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.TrackBar42 = New System.Windows.Forms.TrackBar()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox1.SuspendLayout()
        CType(Me.TrackBar10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.TrackBar13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.TrackBar16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.TrackBar19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.TrackBar22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.TrackBar24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        CType(Me.TrackBar28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar26, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        CType(Me.TrackBar31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        CType(Me.TrackBar41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar32, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar42, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.TrackBar10)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.TrackBar9)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.TrackBar8)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.TrackBar7)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 410)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(325, 180)
        Me.GroupBox1.TabIndex = 18
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "死亡惩罚的倍数设置"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(166, 142)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(11, 12)
        Me.Label19.TabIndex = 29
        Me.Label19.Text = "1"
        '
        'TrackBar10
        '
        Me.TrackBar10.Location = New System.Drawing.Point(56, 132)
        Me.TrackBar10.Maximum = 100
        Me.TrackBar10.Minimum = 1
        Me.TrackBar10.Name = "TrackBar10"
        Me.TrackBar10.Size = New System.Drawing.Size(104, 42)
        Me.TrackBar10.TabIndex = 28
        Me.TrackBar10.TickFrequency = 10
        Me.TrackBar10.Value = 1
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(12, 142)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(29, 12)
        Me.Label20.TabIndex = 27
        Me.Label20.Text = "残酷"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(166, 108)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(11, 12)
        Me.Label17.TabIndex = 26
        Me.Label17.Text = "1"
        '
        'TrackBar9
        '
        Me.TrackBar9.Location = New System.Drawing.Point(56, 98)
        Me.TrackBar9.Maximum = 100
        Me.TrackBar9.Minimum = 1
        Me.TrackBar9.Name = "TrackBar9"
        Me.TrackBar9.Size = New System.Drawing.Size(104, 42)
        Me.TrackBar9.TabIndex = 25
        Me.TrackBar9.TickFrequency = 10
        Me.TrackBar9.Value = 1
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(12, 108)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(29, 12)
        Me.Label18.TabIndex = 24
        Me.Label18.Text = "严厉"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(166, 73)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(11, 12)
        Me.Label15.TabIndex = 23
        Me.Label15.Text = "1"
        '
        'TrackBar8
        '
        Me.TrackBar8.Location = New System.Drawing.Point(56, 63)
        Me.TrackBar8.Maximum = 100
        Me.TrackBar8.Minimum = 1
        Me.TrackBar8.Name = "TrackBar8"
        Me.TrackBar8.Size = New System.Drawing.Size(104, 42)
        Me.TrackBar8.TabIndex = 22
        Me.TrackBar8.TickFrequency = 10
        Me.TrackBar8.Value = 1
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(12, 73)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(29, 12)
        Me.Label16.TabIndex = 21
        Me.Label16.Text = "普通"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(166, 36)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(11, 12)
        Me.Label13.TabIndex = 20
        Me.Label13.Text = "1"
        '
        'TrackBar7
        '
        Me.TrackBar7.Location = New System.Drawing.Point(56, 26)
        Me.TrackBar7.Maximum = 100
        Me.TrackBar7.Minimum = 1
        Me.TrackBar7.Name = "TrackBar7"
        Me.TrackBar7.Size = New System.Drawing.Size(104, 42)
        Me.TrackBar7.TabIndex = 19
        Me.TrackBar7.TickFrequency = 10
        Me.TrackBar7.Value = 1
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(12, 36)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(29, 12)
        Me.Label14.TabIndex = 18
        Me.Label14.Text = "轻度"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label25)
        Me.GroupBox2.Controls.Add(Me.TrackBar13)
        Me.GroupBox2.Controls.Add(Me.Label26)
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.TrackBar12)
        Me.GroupBox2.Controls.Add(Me.Label24)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.TrackBar11)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Location = New System.Drawing.Point(646, 159)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(205, 134)
        Me.GroupBox2.TabIndex = 19
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "金币收入的倍数设置"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(166, 97)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(11, 12)
        Me.Label25.TabIndex = 38
        Me.Label25.Text = "1"
        '
        'TrackBar13
        '
        Me.TrackBar13.Location = New System.Drawing.Point(56, 86)
        Me.TrackBar13.Maximum = 100
        Me.TrackBar13.Minimum = 1
        Me.TrackBar13.Name = "TrackBar13"
        Me.TrackBar13.Size = New System.Drawing.Size(104, 42)
        Me.TrackBar13.TabIndex = 37
        Me.TrackBar13.TickFrequency = 10
        Me.TrackBar13.Value = 1
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(12, 97)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(29, 12)
        Me.Label26.TabIndex = 36
        Me.Label26.Text = "较高"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(166, 64)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(11, 12)
        Me.Label23.TabIndex = 35
        Me.Label23.Text = "1"
        '
        'TrackBar12
        '
        Me.TrackBar12.Location = New System.Drawing.Point(56, 54)
        Me.TrackBar12.Maximum = 100
        Me.TrackBar12.Minimum = 1
        Me.TrackBar12.Name = "TrackBar12"
        Me.TrackBar12.Size = New System.Drawing.Size(104, 42)
        Me.TrackBar12.TabIndex = 34
        Me.TrackBar12.TickFrequency = 10
        Me.TrackBar12.Value = 1
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(12, 64)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(29, 12)
        Me.Label24.TabIndex = 33
        Me.Label24.Text = "普通"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(166, 28)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(11, 12)
        Me.Label21.TabIndex = 32
        Me.Label21.Text = "1"
        '
        'TrackBar11
        '
        Me.TrackBar11.Location = New System.Drawing.Point(56, 18)
        Me.TrackBar11.Maximum = 100
        Me.TrackBar11.Minimum = 1
        Me.TrackBar11.Name = "TrackBar11"
        Me.TrackBar11.Size = New System.Drawing.Size(104, 42)
        Me.TrackBar11.TabIndex = 31
        Me.TrackBar11.TickFrequency = 10
        Me.TrackBar11.Value = 1
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(12, 28)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(29, 12)
        Me.Label22.TabIndex = 30
        Me.Label22.Text = "较低"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label31)
        Me.GroupBox3.Controls.Add(Me.TrackBar16)
        Me.GroupBox3.Controls.Add(Me.Label32)
        Me.GroupBox3.Controls.Add(Me.Label29)
        Me.GroupBox3.Controls.Add(Me.TrackBar15)
        Me.GroupBox3.Controls.Add(Me.Label30)
        Me.GroupBox3.Controls.Add(Me.Label27)
        Me.GroupBox3.Controls.Add(Me.TrackBar14)
        Me.GroupBox3.Controls.Add(Me.Label28)
        Me.GroupBox3.Location = New System.Drawing.Point(646, 18)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(205, 135)
        Me.GroupBox3.TabIndex = 20
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "初始金币的数量设置"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(168, 100)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(11, 12)
        Me.Label31.TabIndex = 47
        Me.Label31.Text = "1"
        '
        'TrackBar16
        '
        Me.TrackBar16.Location = New System.Drawing.Point(58, 90)
        Me.TrackBar16.Maximum = 100000
        Me.TrackBar16.Minimum = 100
        Me.TrackBar16.Name = "TrackBar16"
        Me.TrackBar16.Size = New System.Drawing.Size(104, 42)
        Me.TrackBar16.TabIndex = 46
        Me.TrackBar16.TickFrequency = 10000
        Me.TrackBar16.Value = 100
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(14, 100)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(29, 12)
        Me.Label32.TabIndex = 45
        Me.Label32.Text = "富有"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(168, 65)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(11, 12)
        Me.Label29.TabIndex = 44
        Me.Label29.Text = "1"
        '
        'TrackBar15
        '
        Me.TrackBar15.Location = New System.Drawing.Point(58, 55)
        Me.TrackBar15.Maximum = 100000
        Me.TrackBar15.Minimum = 100
        Me.TrackBar15.Name = "TrackBar15"
        Me.TrackBar15.Size = New System.Drawing.Size(104, 42)
        Me.TrackBar15.TabIndex = 43
        Me.TrackBar15.TickFrequency = 10000
        Me.TrackBar15.Value = 100
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(14, 65)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(29, 12)
        Me.Label30.TabIndex = 42
        Me.Label30.Text = "高额"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(168, 28)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(11, 12)
        Me.Label27.TabIndex = 41
        Me.Label27.Text = "1"
        '
        'TrackBar14
        '
        Me.TrackBar14.Location = New System.Drawing.Point(58, 18)
        Me.TrackBar14.Maximum = 100000
        Me.TrackBar14.Minimum = 100
        Me.TrackBar14.Name = "TrackBar14"
        Me.TrackBar14.Size = New System.Drawing.Size(104, 42)
        Me.TrackBar14.TabIndex = 40
        Me.TrackBar14.TickFrequency = 10000
        Me.TrackBar14.Value = 100
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(14, 28)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(29, 12)
        Me.Label28.TabIndex = 39
        Me.Label28.Text = "正常"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label37)
        Me.GroupBox4.Controls.Add(Me.TrackBar19)
        Me.GroupBox4.Controls.Add(Me.Label38)
        Me.GroupBox4.Controls.Add(Me.Label35)
        Me.GroupBox4.Controls.Add(Me.TrackBar18)
        Me.GroupBox4.Controls.Add(Me.Label36)
        Me.GroupBox4.Controls.Add(Me.Label33)
        Me.GroupBox4.Controls.Add(Me.TrackBar17)
        Me.GroupBox4.Controls.Add(Me.Label34)
        Me.GroupBox4.Location = New System.Drawing.Point(857, 299)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(200, 137)
        Me.GroupBox4.TabIndex = 21
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "战争分数的倍数设置"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(168, 100)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(11, 12)
        Me.Label37.TabIndex = 47
        Me.Label37.Text = "1"
        '
        'TrackBar19
        '
        Me.TrackBar19.Location = New System.Drawing.Point(58, 90)
        Me.TrackBar19.Maximum = 100
        Me.TrackBar19.Minimum = 1
        Me.TrackBar19.Name = "TrackBar19"
        Me.TrackBar19.Size = New System.Drawing.Size(104, 42)
        Me.TrackBar19.TabIndex = 46
        Me.TrackBar19.TickFrequency = 10
        Me.TrackBar19.Value = 1
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(14, 100)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(29, 12)
        Me.Label38.TabIndex = 45
        Me.Label38.Text = "较高"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(168, 65)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(11, 12)
        Me.Label35.TabIndex = 44
        Me.Label35.Text = "1"
        '
        'TrackBar18
        '
        Me.TrackBar18.Location = New System.Drawing.Point(58, 55)
        Me.TrackBar18.Maximum = 100
        Me.TrackBar18.Minimum = 1
        Me.TrackBar18.Name = "TrackBar18"
        Me.TrackBar18.Size = New System.Drawing.Size(104, 42)
        Me.TrackBar18.TabIndex = 43
        Me.TrackBar18.TickFrequency = 10
        Me.TrackBar18.Value = 1
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(14, 65)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(29, 12)
        Me.Label36.TabIndex = 42
        Me.Label36.Text = "普通"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(168, 28)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(11, 12)
        Me.Label33.TabIndex = 41
        Me.Label33.Text = "1"
        '
        'TrackBar17
        '
        Me.TrackBar17.Location = New System.Drawing.Point(58, 18)
        Me.TrackBar17.Maximum = 100
        Me.TrackBar17.Minimum = 1
        Me.TrackBar17.Name = "TrackBar17"
        Me.TrackBar17.Size = New System.Drawing.Size(104, 42)
        Me.TrackBar17.TabIndex = 40
        Me.TrackBar17.TickFrequency = 10
        Me.TrackBar17.Value = 1
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(14, 28)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(29, 12)
        Me.Label34.TabIndex = 39
        Me.Label34.Text = "较低"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label43)
        Me.GroupBox5.Controls.Add(Me.TrackBar22)
        Me.GroupBox5.Controls.Add(Me.Label44)
        Me.GroupBox5.Controls.Add(Me.Label41)
        Me.GroupBox5.Controls.Add(Me.TrackBar21)
        Me.GroupBox5.Controls.Add(Me.Label42)
        Me.GroupBox5.Controls.Add(Me.Label39)
        Me.GroupBox5.Controls.Add(Me.TrackBar20)
        Me.GroupBox5.Controls.Add(Me.Label40)
        Me.GroupBox5.Location = New System.Drawing.Point(646, 299)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(205, 137)
        Me.GroupBox5.TabIndex = 22
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "初始战争分数的设置"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(168, 103)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(11, 12)
        Me.Label43.TabIndex = 59
        Me.Label43.Text = "0"
        '
        'TrackBar22
        '
        Me.TrackBar22.Location = New System.Drawing.Point(58, 93)
        Me.TrackBar22.Maximum = 10000
        Me.TrackBar22.Name = "TrackBar22"
        Me.TrackBar22.Size = New System.Drawing.Size(104, 42)
        Me.TrackBar22.TabIndex = 58
        Me.TrackBar22.TickFrequency = 1000
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(14, 103)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(29, 12)
        Me.Label44.TabIndex = 57
        Me.Label44.Text = "富有"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(168, 68)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(11, 12)
        Me.Label41.TabIndex = 53
        Me.Label41.Text = "0"
        '
        'TrackBar21
        '
        Me.TrackBar21.Location = New System.Drawing.Point(58, 58)
        Me.TrackBar21.Maximum = 10000
        Me.TrackBar21.Name = "TrackBar21"
        Me.TrackBar21.Size = New System.Drawing.Size(104, 42)
        Me.TrackBar21.TabIndex = 52
        Me.TrackBar21.TickFrequency = 1000
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(14, 68)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(29, 12)
        Me.Label42.TabIndex = 51
        Me.Label42.Text = "高额"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(168, 31)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(11, 12)
        Me.Label39.TabIndex = 50
        Me.Label39.Text = "0"
        '
        'TrackBar20
        '
        Me.TrackBar20.Location = New System.Drawing.Point(58, 21)
        Me.TrackBar20.Maximum = 10000
        Me.TrackBar20.Name = "TrackBar20"
        Me.TrackBar20.Size = New System.Drawing.Size(104, 42)
        Me.TrackBar20.TabIndex = 49
        Me.TrackBar20.TickFrequency = 1000
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(14, 31)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(29, 12)
        Me.Label40.TabIndex = 48
        Me.Label40.Text = "正常"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label49)
        Me.GroupBox6.Controls.Add(Me.Label47)
        Me.GroupBox6.Controls.Add(Me.TrackBar24)
        Me.GroupBox6.Controls.Add(Me.TrackBar25)
        Me.GroupBox6.Controls.Add(Me.Label50)
        Me.GroupBox6.Controls.Add(Me.Label48)
        Me.GroupBox6.Controls.Add(Me.Label45)
        Me.GroupBox6.Controls.Add(Me.TrackBar23)
        Me.GroupBox6.Controls.Add(Me.Label46)
        Me.GroupBox6.Location = New System.Drawing.Point(857, 18)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(200, 135)
        Me.GroupBox6.TabIndex = 23
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "抢旗奖励的金币倍数"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(166, 100)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(11, 12)
        Me.Label49.TabIndex = 47
        Me.Label49.Text = "1"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(166, 63)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(11, 12)
        Me.Label47.TabIndex = 44
        Me.Label47.Text = "1"
        '
        'TrackBar24
        '
        Me.TrackBar24.Location = New System.Drawing.Point(56, 53)
        Me.TrackBar24.Maximum = 100
        Me.TrackBar24.Minimum = 1
        Me.TrackBar24.Name = "TrackBar24"
        Me.TrackBar24.Size = New System.Drawing.Size(104, 42)
        Me.TrackBar24.TabIndex = 43
        Me.TrackBar24.TickFrequency = 10
        Me.TrackBar24.Value = 1
        '
        'TrackBar25
        '
        Me.TrackBar25.Location = New System.Drawing.Point(56, 90)
        Me.TrackBar25.Maximum = 100
        Me.TrackBar25.Minimum = 1
        Me.TrackBar25.Name = "TrackBar25"
        Me.TrackBar25.Size = New System.Drawing.Size(104, 42)
        Me.TrackBar25.TabIndex = 46
        Me.TrackBar25.TickFrequency = 10
        Me.TrackBar25.Value = 1
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(12, 100)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(29, 12)
        Me.Label50.TabIndex = 45
        Me.Label50.Text = "较快"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(12, 63)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(29, 12)
        Me.Label48.TabIndex = 42
        Me.Label48.Text = "适度"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(166, 26)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(11, 12)
        Me.Label45.TabIndex = 41
        Me.Label45.Text = "1"
        '
        'TrackBar23
        '
        Me.TrackBar23.Location = New System.Drawing.Point(56, 16)
        Me.TrackBar23.Maximum = 100
        Me.TrackBar23.Minimum = 1
        Me.TrackBar23.Name = "TrackBar23"
        Me.TrackBar23.Size = New System.Drawing.Size(104, 42)
        Me.TrackBar23.TabIndex = 40
        Me.TrackBar23.TickFrequency = 10
        Me.TrackBar23.Value = 1
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(12, 26)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(29, 12)
        Me.Label46.TabIndex = 39
        Me.Label46.Text = "很慢"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label55)
        Me.GroupBox7.Controls.Add(Me.TrackBar28)
        Me.GroupBox7.Controls.Add(Me.Label56)
        Me.GroupBox7.Controls.Add(Me.Label53)
        Me.GroupBox7.Controls.Add(Me.TrackBar27)
        Me.GroupBox7.Controls.Add(Me.Label54)
        Me.GroupBox7.Controls.Add(Me.Label51)
        Me.GroupBox7.Controls.Add(Me.TrackBar26)
        Me.GroupBox7.Controls.Add(Me.Label52)
        Me.GroupBox7.Location = New System.Drawing.Point(857, 159)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(200, 134)
        Me.GroupBox7.TabIndex = 24
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "经验倍数"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(166, 95)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(11, 12)
        Me.Label55.TabIndex = 56
        Me.Label55.Text = "1"
        '
        'TrackBar28
        '
        Me.TrackBar28.Location = New System.Drawing.Point(58, 85)
        Me.TrackBar28.Maximum = 100
        Me.TrackBar28.Minimum = 1
        Me.TrackBar28.Name = "TrackBar28"
        Me.TrackBar28.Size = New System.Drawing.Size(104, 42)
        Me.TrackBar28.TabIndex = 55
        Me.TrackBar28.TickFrequency = 10
        Me.TrackBar28.Value = 1
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(14, 95)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(29, 12)
        Me.Label56.TabIndex = 54
        Me.Label56.Text = "较高"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(168, 60)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(11, 12)
        Me.Label53.TabIndex = 53
        Me.Label53.Text = "1"
        '
        'TrackBar27
        '
        Me.TrackBar27.Location = New System.Drawing.Point(58, 50)
        Me.TrackBar27.Maximum = 100
        Me.TrackBar27.Minimum = 1
        Me.TrackBar27.Name = "TrackBar27"
        Me.TrackBar27.Size = New System.Drawing.Size(104, 42)
        Me.TrackBar27.TabIndex = 52
        Me.TrackBar27.TickFrequency = 10
        Me.TrackBar27.Value = 1
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(14, 60)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(29, 12)
        Me.Label54.TabIndex = 51
        Me.Label54.Text = "普通"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(168, 25)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(11, 12)
        Me.Label51.TabIndex = 50
        Me.Label51.Text = "1"
        '
        'TrackBar26
        '
        Me.TrackBar26.Location = New System.Drawing.Point(58, 15)
        Me.TrackBar26.Maximum = 100
        Me.TrackBar26.Minimum = 1
        Me.TrackBar26.Name = "TrackBar26"
        Me.TrackBar26.Size = New System.Drawing.Size(104, 42)
        Me.TrackBar26.TabIndex = 49
        Me.TrackBar26.TickFrequency = 10
        Me.TrackBar26.Value = 1
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(14, 25)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(29, 12)
        Me.Label52.TabIndex = 48
        Me.Label52.Text = "较低"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label61)
        Me.GroupBox8.Controls.Add(Me.TrackBar31)
        Me.GroupBox8.Controls.Add(Me.Label62)
        Me.GroupBox8.Controls.Add(Me.Label59)
        Me.GroupBox8.Controls.Add(Me.TrackBar30)
        Me.GroupBox8.Controls.Add(Me.Label60)
        Me.GroupBox8.Controls.Add(Me.Label57)
        Me.GroupBox8.Controls.Add(Me.TrackBar29)
        Me.GroupBox8.Controls.Add(Me.Label58)
        Me.GroupBox8.Controls.Add(Me.Label11)
        Me.GroupBox8.Controls.Add(Me.TrackBar6)
        Me.GroupBox8.Controls.Add(Me.Label12)
        Me.GroupBox8.Controls.Add(Me.Label9)
        Me.GroupBox8.Controls.Add(Me.TrackBar5)
        Me.GroupBox8.Controls.Add(Me.Label10)
        Me.GroupBox8.Controls.Add(Me.Label7)
        Me.GroupBox8.Controls.Add(Me.TrackBar4)
        Me.GroupBox8.Controls.Add(Me.Label8)
        Me.GroupBox8.Controls.Add(Me.Label5)
        Me.GroupBox8.Controls.Add(Me.TrackBar3)
        Me.GroupBox8.Controls.Add(Me.Label6)
        Me.GroupBox8.Controls.Add(Me.Label3)
        Me.GroupBox8.Controls.Add(Me.TrackBar2)
        Me.GroupBox8.Controls.Add(Me.Label4)
        Me.GroupBox8.Controls.Add(Me.Label1)
        Me.GroupBox8.Controls.Add(Me.TrackBar1)
        Me.GroupBox8.Controls.Add(Me.Label2)
        Me.GroupBox8.ForeColor = System.Drawing.Color.Black
        Me.GroupBox8.Location = New System.Drawing.Point(12, 18)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(325, 386)
        Me.GroupBox8.TabIndex = 49
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "游戏常量设置"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(258, 350)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(11, 12)
        Me.Label61.TabIndex = 74
        Me.Label61.Text = "1"
        '
        'TrackBar31
        '
        Me.TrackBar31.Location = New System.Drawing.Point(148, 340)
        Me.TrackBar31.Minimum = 1
        Me.TrackBar31.Name = "TrackBar31"
        Me.TrackBar31.Size = New System.Drawing.Size(104, 42)
        Me.TrackBar31.TabIndex = 73
        Me.TrackBar31.Value = 1
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(17, 350)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(125, 12)
        Me.Label62.TabIndex = 72
        Me.Label62.Text = "英雄死亡战分奖励倍数"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(258, 311)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(11, 12)
        Me.Label59.TabIndex = 71
        Me.Label59.Text = "1"
        '
        'TrackBar30
        '
        Me.TrackBar30.Location = New System.Drawing.Point(148, 301)
        Me.TrackBar30.Maximum = 100
        Me.TrackBar30.Minimum = 1
        Me.TrackBar30.Name = "TrackBar30"
        Me.TrackBar30.Size = New System.Drawing.Size(104, 42)
        Me.TrackBar30.TabIndex = 70
        Me.TrackBar30.TickFrequency = 10
        Me.TrackBar30.Value = 1
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(17, 311)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(125, 12)
        Me.Label60.TabIndex = 69
        Me.Label60.Text = "获取部下杀人资金奖励"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(258, 269)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(11, 12)
        Me.Label57.TabIndex = 68
        Me.Label57.Text = "1"
        '
        'TrackBar29
        '
        Me.TrackBar29.Location = New System.Drawing.Point(148, 259)
        Me.TrackBar29.Maximum = 100
        Me.TrackBar29.Minimum = 1
        Me.TrackBar29.Name = "TrackBar29"
        Me.TrackBar29.Size = New System.Drawing.Size(104, 42)
        Me.TrackBar29.TabIndex = 67
        Me.TrackBar29.TickFrequency = 10
        Me.TrackBar29.Value = 1
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(17, 269)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(125, 12)
        Me.Label58.TabIndex = 66
        Me.Label58.Text = "获取部下杀人经验倍数"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(258, 229)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(11, 12)
        Me.Label11.TabIndex = 65
        Me.Label11.Text = "1"
        '
        'TrackBar6
        '
        Me.TrackBar6.Location = New System.Drawing.Point(148, 219)
        Me.TrackBar6.Maximum = 100
        Me.TrackBar6.Minimum = 1
        Me.TrackBar6.Name = "TrackBar6"
        Me.TrackBar6.Size = New System.Drawing.Size(104, 42)
        Me.TrackBar6.TabIndex = 64
        Me.TrackBar6.TickFrequency = 10
        Me.TrackBar6.Value = 1
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(17, 229)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(125, 12)
        Me.Label12.TabIndex = 63
        Me.Label12.Text = "获得旗帜时奖励的点数"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(258, 190)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(11, 12)
        Me.Label9.TabIndex = 62
        Me.Label9.Text = "1"
        '
        'TrackBar5
        '
        Me.TrackBar5.Location = New System.Drawing.Point(148, 180)
        Me.TrackBar5.Maximum = 100
        Me.TrackBar5.Minimum = 1
        Me.TrackBar5.Name = "TrackBar5"
        Me.TrackBar5.Size = New System.Drawing.Size(104, 42)
        Me.TrackBar5.TabIndex = 61
        Me.TrackBar5.TickFrequency = 10
        Me.TrackBar5.Value = 1
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(17, 190)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(125, 12)
        Me.Label10.TabIndex = 60
        Me.Label10.Text = "杀死敌方部下得到点数"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(258, 152)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(11, 12)
        Me.Label7.TabIndex = 59
        Me.Label7.Text = "1"
        '
        'TrackBar4
        '
        Me.TrackBar4.Location = New System.Drawing.Point(148, 142)
        Me.TrackBar4.Maximum = 100
        Me.TrackBar4.Minimum = 1
        Me.TrackBar4.Name = "TrackBar4"
        Me.TrackBar4.Size = New System.Drawing.Size(104, 42)
        Me.TrackBar4.TabIndex = 58
        Me.TrackBar4.TickFrequency = 10
        Me.TrackBar4.Value = 1
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(17, 152)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(125, 12)
        Me.Label8.TabIndex = 57
        Me.Label8.Text = "破坏敌方建筑得到点数"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(258, 114)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(11, 12)
        Me.Label5.TabIndex = 56
        Me.Label5.Text = "1"
        '
        'TrackBar3
        '
        Me.TrackBar3.Location = New System.Drawing.Point(148, 105)
        Me.TrackBar3.Maximum = 1000
        Me.TrackBar3.Minimum = 1
        Me.TrackBar3.Name = "TrackBar3"
        Me.TrackBar3.Size = New System.Drawing.Size(104, 42)
        Me.TrackBar3.TabIndex = 55
        Me.TrackBar3.TickFrequency = 100
        Me.TrackBar3.Value = 1
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(17, 114)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(125, 12)
        Me.Label6.TabIndex = 54
        Me.Label6.Text = "协助杀死英雄得到点数"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(258, 75)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(11, 12)
        Me.Label3.TabIndex = 53
        Me.Label3.Text = "1"
        '
        'TrackBar2
        '
        Me.TrackBar2.Location = New System.Drawing.Point(148, 65)
        Me.TrackBar2.Maximum = 100
        Me.TrackBar2.Minimum = 1
        Me.TrackBar2.Name = "TrackBar2"
        Me.TrackBar2.Size = New System.Drawing.Size(104, 42)
        Me.TrackBar2.TabIndex = 52
        Me.TrackBar2.TickFrequency = 10
        Me.TrackBar2.Value = 1
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(17, 75)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(125, 12)
        Me.Label4.TabIndex = 51
        Me.Label4.Text = "杀死敌方英雄得到点数"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(258, 34)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(11, 12)
        Me.Label1.TabIndex = 50
        Me.Label1.Text = "1"
        '
        'TrackBar1
        '
        Me.TrackBar1.Location = New System.Drawing.Point(148, 24)
        Me.TrackBar1.Maximum = 100
        Me.TrackBar1.Minimum = 1
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(104, 42)
        Me.TrackBar1.TabIndex = 49
        Me.TrackBar1.TickFrequency = 10
        Me.TrackBar1.Value = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(17, 34)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(125, 12)
        Me.Label2.TabIndex = 48
        Me.Label2.Text = "初始英雄距离数据设置"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label81)
        Me.GroupBox9.Controls.Add(Me.Label82)
        Me.GroupBox9.Controls.Add(Me.TrackBar41)
        Me.GroupBox9.Controls.Add(Me.Label79)
        Me.GroupBox9.Controls.Add(Me.Label80)
        Me.GroupBox9.Controls.Add(Me.TrackBar40)
        Me.GroupBox9.Controls.Add(Me.Label77)
        Me.GroupBox9.Controls.Add(Me.Label78)
        Me.GroupBox9.Controls.Add(Me.TrackBar39)
        Me.GroupBox9.Controls.Add(Me.Label75)
        Me.GroupBox9.Controls.Add(Me.Label76)
        Me.GroupBox9.Controls.Add(Me.TrackBar38)
        Me.GroupBox9.Controls.Add(Me.Label73)
        Me.GroupBox9.Controls.Add(Me.Label74)
        Me.GroupBox9.Controls.Add(Me.TrackBar37)
        Me.GroupBox9.Controls.Add(Me.Label71)
        Me.GroupBox9.Controls.Add(Me.Label72)
        Me.GroupBox9.Controls.Add(Me.TrackBar36)
        Me.GroupBox9.Controls.Add(Me.Label69)
        Me.GroupBox9.Controls.Add(Me.TrackBar35)
        Me.GroupBox9.Controls.Add(Me.Label70)
        Me.GroupBox9.Controls.Add(Me.Label67)
        Me.GroupBox9.Controls.Add(Me.TrackBar34)
        Me.GroupBox9.Controls.Add(Me.Label68)
        Me.GroupBox9.Controls.Add(Me.Label65)
        Me.GroupBox9.Controls.Add(Me.TrackBar33)
        Me.GroupBox9.Controls.Add(Me.Label66)
        Me.GroupBox9.Controls.Add(Me.Label63)
        Me.GroupBox9.Controls.Add(Me.TrackBar32)
        Me.GroupBox9.Controls.Add(Me.Label64)
        Me.GroupBox9.Location = New System.Drawing.Point(12, 596)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(628, 215)
        Me.GroupBox9.TabIndex = 50
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "其它额外设置"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(572, 179)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(11, 12)
        Me.Label81.TabIndex = 125
        Me.Label81.Text = "1"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(307, 179)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(149, 12)
        Me.Label82.TabIndex = 124
        Me.Label82.Text = "占领的传送门部队附带资金"
        '
        'TrackBar41
        '
        Me.TrackBar41.Location = New System.Drawing.Point(462, 171)
        Me.TrackBar41.Maximum = 100
        Me.TrackBar41.Minimum = 1
        Me.TrackBar41.Name = "TrackBar41"
        Me.TrackBar41.Size = New System.Drawing.Size(104, 42)
        Me.TrackBar41.TabIndex = 123
        Me.TrackBar41.TickFrequency = 10
        Me.TrackBar41.Value = 1
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(572, 139)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(11, 12)
        Me.Label79.TabIndex = 122
        Me.Label79.Text = "1"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(307, 139)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(149, 12)
        Me.Label80.TabIndex = 121
        Me.Label80.Text = "占领的传送门部队附带经验"
        '
        'TrackBar40
        '
        Me.TrackBar40.Location = New System.Drawing.Point(462, 131)
        Me.TrackBar40.Maximum = 100
        Me.TrackBar40.Minimum = 1
        Me.TrackBar40.Name = "TrackBar40"
        Me.TrackBar40.Size = New System.Drawing.Size(104, 42)
        Me.TrackBar40.TabIndex = 120
        Me.TrackBar40.TickFrequency = 10
        Me.TrackBar40.Value = 1
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(572, 101)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(11, 12)
        Me.Label77.TabIndex = 119
        Me.Label77.Text = "1"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(331, 101)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(125, 12)
        Me.Label78.TabIndex = 118
        Me.Label78.Text = "盔甲减缓计算设置(NO)"
        '
        'TrackBar39
        '
        Me.TrackBar39.Enabled = False
        Me.TrackBar39.Location = New System.Drawing.Point(462, 93)
        Me.TrackBar39.Maximum = 100
        Me.TrackBar39.Minimum = 1
        Me.TrackBar39.Name = "TrackBar39"
        Me.TrackBar39.Size = New System.Drawing.Size(104, 42)
        Me.TrackBar39.TabIndex = 117
        Me.TrackBar39.TickFrequency = 10
        Me.TrackBar39.Value = 1
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(572, 65)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(11, 12)
        Me.Label75.TabIndex = 116
        Me.Label75.Text = "1"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(331, 65)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(125, 12)
        Me.Label76.TabIndex = 115
        Me.Label76.Text = "尺体腐烂消失时间设置"
        '
        'TrackBar38
        '
        Me.TrackBar38.Location = New System.Drawing.Point(462, 57)
        Me.TrackBar38.Maximum = 100
        Me.TrackBar38.Minimum = 1
        Me.TrackBar38.Name = "TrackBar38"
        Me.TrackBar38.Size = New System.Drawing.Size(104, 42)
        Me.TrackBar38.TabIndex = 114
        Me.TrackBar38.TickFrequency = 10
        Me.TrackBar38.Value = 1
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(572, 29)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(11, 12)
        Me.Label73.TabIndex = 113
        Me.Label73.Text = "1"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(331, 29)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(125, 12)
        Me.Label74.TabIndex = 112
        Me.Label74.Text = "尺体灵魂闲逛时间设置"
        '
        'TrackBar37
        '
        Me.TrackBar37.Location = New System.Drawing.Point(462, 21)
        Me.TrackBar37.Maximum = 100
        Me.TrackBar37.Minimum = 1
        Me.TrackBar37.Name = "TrackBar37"
        Me.TrackBar37.Size = New System.Drawing.Size(104, 42)
        Me.TrackBar37.TabIndex = 111
        Me.TrackBar37.TickFrequency = 10
        Me.TrackBar37.Value = 1
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(255, 179)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(11, 12)
        Me.Label71.TabIndex = 107
        Me.Label71.Text = "1"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(14, 179)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(125, 12)
        Me.Label72.TabIndex = 106
        Me.Label72.Text = "伤害值的浮动范围倍率"
        '
        'TrackBar36
        '
        Me.TrackBar36.Location = New System.Drawing.Point(145, 171)
        Me.TrackBar36.Maximum = 100
        Me.TrackBar36.Minimum = 1
        Me.TrackBar36.Name = "TrackBar36"
        Me.TrackBar36.Size = New System.Drawing.Size(104, 42)
        Me.TrackBar36.TabIndex = 105
        Me.TrackBar36.TickFrequency = 10
        Me.TrackBar36.Value = 1
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(255, 141)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(11, 12)
        Me.Label69.TabIndex = 104
        Me.Label69.Text = "1"
        '
        'TrackBar35
        '
        Me.TrackBar35.Location = New System.Drawing.Point(145, 131)
        Me.TrackBar35.Maximum = 100
        Me.TrackBar35.Minimum = 1
        Me.TrackBar35.Name = "TrackBar35"
        Me.TrackBar35.Size = New System.Drawing.Size(104, 42)
        Me.TrackBar35.TabIndex = 103
        Me.TrackBar35.TickFrequency = 10
        Me.TrackBar35.Value = 1
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(14, 141)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(125, 12)
        Me.Label70.TabIndex = 102
        Me.Label70.Text = "必杀最大损失生命倍率"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(255, 103)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(11, 12)
        Me.Label67.TabIndex = 101
        Me.Label67.Text = "1"
        '
        'TrackBar34
        '
        Me.TrackBar34.Enabled = False
        Me.TrackBar34.Location = New System.Drawing.Point(145, 93)
        Me.TrackBar34.Maximum = 100
        Me.TrackBar34.Minimum = 1
        Me.TrackBar34.Name = "TrackBar34"
        Me.TrackBar34.Size = New System.Drawing.Size(104, 42)
        Me.TrackBar34.TabIndex = 100
        Me.TrackBar34.TickFrequency = 10
        Me.TrackBar34.Value = 1
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(14, 103)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(125, 12)
        Me.Label68.TabIndex = 99
        Me.Label68.Text = "军队伤害数据设置(NO)"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(255, 67)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(11, 12)
        Me.Label65.TabIndex = 98
        Me.Label65.Text = "1"
        '
        'TrackBar33
        '
        Me.TrackBar33.Location = New System.Drawing.Point(145, 57)
        Me.TrackBar33.Maximum = 100
        Me.TrackBar33.Minimum = 1
        Me.TrackBar33.Name = "TrackBar33"
        Me.TrackBar33.Size = New System.Drawing.Size(104, 42)
        Me.TrackBar33.TabIndex = 97
        Me.TrackBar33.TickFrequency = 10
        Me.TrackBar33.Value = 1
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(14, 67)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(125, 12)
        Me.Label66.TabIndex = 96
        Me.Label66.Text = "单位购买物品最短距离"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(255, 31)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(11, 12)
        Me.Label63.TabIndex = 95
        Me.Label63.Text = "1"
        '
        'TrackBar32
        '
        Me.TrackBar32.Location = New System.Drawing.Point(145, 21)
        Me.TrackBar32.Maximum = 100
        Me.TrackBar32.Minimum = 1
        Me.TrackBar32.Name = "TrackBar32"
        Me.TrackBar32.Size = New System.Drawing.Size(104, 42)
        Me.TrackBar32.TabIndex = 94
        Me.TrackBar32.TickFrequency = 10
        Me.TrackBar32.Value = 1
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(14, 31)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(125, 12)
        Me.Label64.TabIndex = 93
        Me.Label64.Text = "物品出售返回金额倍数"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.PictureBox14)
        Me.GroupBox10.Controls.Add(Me.PictureBox13)
        Me.GroupBox10.Controls.Add(Me.PictureBox12)
        Me.GroupBox10.Controls.Add(Me.PictureBox11)
        Me.GroupBox10.Controls.Add(Me.PictureBox10)
        Me.GroupBox10.Controls.Add(Me.PictureBox9)
        Me.GroupBox10.Controls.Add(Me.PictureBox8)
        Me.GroupBox10.Controls.Add(Me.PictureBox7)
        Me.GroupBox10.Controls.Add(Me.PictureBox6)
        Me.GroupBox10.Controls.Add(Me.PictureBox5)
        Me.GroupBox10.Controls.Add(Me.PictureBox4)
        Me.GroupBox10.Controls.Add(Me.PictureBox3)
        Me.GroupBox10.Controls.Add(Me.PictureBox2)
        Me.GroupBox10.Controls.Add(Me.Label107)
        Me.GroupBox10.Controls.Add(Me.TrackBar54)
        Me.GroupBox10.Controls.Add(Me.Label108)
        Me.GroupBox10.Controls.Add(Me.Label105)
        Me.GroupBox10.Controls.Add(Me.TrackBar53)
        Me.GroupBox10.Controls.Add(Me.Label106)
        Me.GroupBox10.Controls.Add(Me.Label103)
        Me.GroupBox10.Controls.Add(Me.TrackBar52)
        Me.GroupBox10.Controls.Add(Me.Label104)
        Me.GroupBox10.Controls.Add(Me.Label101)
        Me.GroupBox10.Controls.Add(Me.TrackBar51)
        Me.GroupBox10.Controls.Add(Me.Label102)
        Me.GroupBox10.Controls.Add(Me.Label99)
        Me.GroupBox10.Controls.Add(Me.TrackBar50)
        Me.GroupBox10.Controls.Add(Me.Label100)
        Me.GroupBox10.Controls.Add(Me.Label97)
        Me.GroupBox10.Controls.Add(Me.TrackBar49)
        Me.GroupBox10.Controls.Add(Me.Label98)
        Me.GroupBox10.Controls.Add(Me.Label95)
        Me.GroupBox10.Controls.Add(Me.TrackBar48)
        Me.GroupBox10.Controls.Add(Me.Label96)
        Me.GroupBox10.Controls.Add(Me.Label93)
        Me.GroupBox10.Controls.Add(Me.TrackBar47)
        Me.GroupBox10.Controls.Add(Me.Label94)
        Me.GroupBox10.Controls.Add(Me.Label91)
        Me.GroupBox10.Controls.Add(Me.TrackBar46)
        Me.GroupBox10.Controls.Add(Me.Label92)
        Me.GroupBox10.Controls.Add(Me.Label89)
        Me.GroupBox10.Controls.Add(Me.TrackBar45)
        Me.GroupBox10.Controls.Add(Me.Label90)
        Me.GroupBox10.Controls.Add(Me.Label87)
        Me.GroupBox10.Controls.Add(Me.TrackBar44)
        Me.GroupBox10.Controls.Add(Me.Label88)
        Me.GroupBox10.Controls.Add(Me.Label85)
        Me.GroupBox10.Controls.Add(Me.TrackBar43)
        Me.GroupBox10.Controls.Add(Me.Label86)
        Me.GroupBox10.Controls.Add(Me.Label83)
        Me.GroupBox10.Controls.Add(Me.TrackBar42)
        Me.GroupBox10.Controls.Add(Me.Label84)
        Me.GroupBox10.Location = New System.Drawing.Point(343, 18)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(297, 572)
        Me.GroupBox10.TabIndex = 51
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "竞赛结束得到的奖章对应点数"
        '
        'PictureBox14
        '
        Me.PictureBox14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox14.Image = My.Resources.Resources.未命名_1
        Me.PictureBox14.Location = New System.Drawing.Point(272, 527)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(19, 19)
        Me.PictureBox14.TabIndex = 180
        Me.PictureBox14.TabStop = False
        '
        'PictureBox13
        '
        Me.PictureBox13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox13.Image = CType(resources.GetObject("PictureBox13.Image"), System.Drawing.Image)
        Me.PictureBox13.Location = New System.Drawing.Point(272, 484)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(19, 19)
        Me.PictureBox13.TabIndex = 179
        Me.PictureBox13.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox12.Image = CType(resources.GetObject("PictureBox12.Image"), System.Drawing.Image)
        Me.PictureBox12.Location = New System.Drawing.Point(272, 438)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(19, 19)
        Me.PictureBox12.TabIndex = 178
        Me.PictureBox12.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
        Me.PictureBox11.Location = New System.Drawing.Point(272, 394)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(19, 19)
        Me.PictureBox11.TabIndex = 177
        Me.PictureBox11.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(272, 356)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(19, 19)
        Me.PictureBox10.TabIndex = 176
        Me.PictureBox10.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(272, 312)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(19, 19)
        Me.PictureBox9.TabIndex = 175
        Me.PictureBox9.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(272, 268)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(19, 19)
        Me.PictureBox8.TabIndex = 174
        Me.PictureBox8.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(272, 225)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(19, 19)
        Me.PictureBox7.TabIndex = 173
        Me.PictureBox7.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(272, 183)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(19, 19)
        Me.PictureBox6.TabIndex = 172
        Me.PictureBox6.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(272, 145)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(19, 19)
        Me.PictureBox5.TabIndex = 171
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(272, 101)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(19, 19)
        Me.PictureBox4.TabIndex = 170
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(272, 60)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(19, 19)
        Me.PictureBox3.TabIndex = 169
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Image = My.Resources.Resources.未命名_1
        Me.PictureBox2.Location = New System.Drawing.Point(272, 21)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(19, 19)
        Me.PictureBox2.TabIndex = 168
        Me.PictureBox2.TabStop = False
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(221, 529)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(11, 12)
        Me.Label107.TabIndex = 167
        Me.Label107.Text = "1"
        '
        'TrackBar54
        '
        Me.TrackBar54.Location = New System.Drawing.Point(111, 523)
        Me.TrackBar54.Maximum = 100
        Me.TrackBar54.Minimum = 1
        Me.TrackBar54.Name = "TrackBar54"
        Me.TrackBar54.Size = New System.Drawing.Size(104, 42)
        Me.TrackBar54.TabIndex = 165
        Me.TrackBar54.TickFrequency = 10
        Me.TrackBar54.Value = 1
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(10, 529)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(95, 12)
        Me.Label108.TabIndex = 166
        Me.Label108.Text = "【塔防者 徽章】"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(221, 484)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(11, 12)
        Me.Label105.TabIndex = 164
        Me.Label105.Text = "1"
        '
        'TrackBar53
        '
        Me.TrackBar53.Location = New System.Drawing.Point(111, 477)
        Me.TrackBar53.Maximum = 100
        Me.TrackBar53.Minimum = 1
        Me.TrackBar53.Name = "TrackBar53"
        Me.TrackBar53.Size = New System.Drawing.Size(104, 42)
        Me.TrackBar53.TabIndex = 162
        Me.TrackBar53.TickFrequency = 10
        Me.TrackBar53.Value = 1
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(10, 484)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(95, 12)
        Me.Label106.TabIndex = 163
        Me.Label106.Text = "【胜利者 徽章】"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(221, 441)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(11, 12)
        Me.Label103.TabIndex = 161
        Me.Label103.Text = "1"
        '
        'TrackBar52
        '
        Me.TrackBar52.Location = New System.Drawing.Point(111, 433)
        Me.TrackBar52.Maximum = 100
        Me.TrackBar52.Minimum = 1
        Me.TrackBar52.Name = "TrackBar52"
        Me.TrackBar52.Size = New System.Drawing.Size(104, 42)
        Me.TrackBar52.TabIndex = 159
        Me.TrackBar52.TickFrequency = 10
        Me.TrackBar52.Value = 1
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(10, 441)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(95, 12)
        Me.Label104.TabIndex = 160
        Me.Label104.Text = "【杀戮者 徽章】"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(221, 397)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(11, 12)
        Me.Label101.TabIndex = 158
        Me.Label101.Text = "1"
        '
        'TrackBar51
        '
        Me.TrackBar51.Location = New System.Drawing.Point(111, 391)
        Me.TrackBar51.Maximum = 100
        Me.TrackBar51.Minimum = 1
        Me.TrackBar51.Name = "TrackBar51"
        Me.TrackBar51.Size = New System.Drawing.Size(104, 42)
        Me.TrackBar51.TabIndex = 156
        Me.TrackBar51.TickFrequency = 10
        Me.TrackBar51.Value = 1
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(10, 397)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(95, 12)
        Me.Label102.TabIndex = 157
        Me.Label102.Text = "【生存者 徽章】"
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(221, 358)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(11, 12)
        Me.Label99.TabIndex = 152
        Me.Label99.Text = "1"
        '
        'TrackBar50
        '
        Me.TrackBar50.Location = New System.Drawing.Point(111, 350)
        Me.TrackBar50.Maximum = 100
        Me.TrackBar50.Minimum = 1
        Me.TrackBar50.Name = "TrackBar50"
        Me.TrackBar50.Size = New System.Drawing.Size(104, 42)
        Me.TrackBar50.TabIndex = 150
        Me.TrackBar50.TickFrequency = 10
        Me.TrackBar50.Value = 1
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(10, 358)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(95, 12)
        Me.Label100.TabIndex = 151
        Me.Label100.Text = "【合作者 徽章】"
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(221, 314)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(11, 12)
        Me.Label97.TabIndex = 149
        Me.Label97.Text = "1"
        '
        'TrackBar49
        '
        Me.TrackBar49.Location = New System.Drawing.Point(111, 311)
        Me.TrackBar49.Maximum = 100
        Me.TrackBar49.Minimum = 1
        Me.TrackBar49.Name = "TrackBar49"
        Me.TrackBar49.Size = New System.Drawing.Size(104, 42)
        Me.TrackBar49.TabIndex = 147
        Me.TrackBar49.TickFrequency = 10
        Me.TrackBar49.Value = 1
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(10, 314)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(95, 12)
        Me.Label98.TabIndex = 148
        Me.Label98.Text = "【独行者 徽章】"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(221, 275)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(11, 12)
        Me.Label95.TabIndex = 146
        Me.Label95.Text = "1"
        '
        'TrackBar48
        '
        Me.TrackBar48.Location = New System.Drawing.Point(111, 268)
        Me.TrackBar48.Maximum = 100
        Me.TrackBar48.Minimum = 1
        Me.TrackBar48.Name = "TrackBar48"
        Me.TrackBar48.Size = New System.Drawing.Size(104, 42)
        Me.TrackBar48.TabIndex = 144
        Me.TrackBar48.TickFrequency = 10
        Me.TrackBar48.Value = 1
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(10, 275)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(95, 12)
        Me.Label96.TabIndex = 145
        Me.Label96.Text = "【爱国者 徽章】"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(221, 233)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(11, 12)
        Me.Label93.TabIndex = 143
        Me.Label93.Text = "1"
        '
        'TrackBar47
        '
        Me.TrackBar47.Location = New System.Drawing.Point(111, 225)
        Me.TrackBar47.Maximum = 100
        Me.TrackBar47.Minimum = 1
        Me.TrackBar47.Name = "TrackBar47"
        Me.TrackBar47.Size = New System.Drawing.Size(104, 42)
        Me.TrackBar47.TabIndex = 141
        Me.TrackBar47.TickFrequency = 10
        Me.TrackBar47.Value = 1
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(10, 233)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(95, 12)
        Me.Label94.TabIndex = 142
        Me.Label94.Text = "【 .MVP. 徽章】"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(221, 190)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(11, 12)
        Me.Label91.TabIndex = 140
        Me.Label91.Text = "1"
        '
        'TrackBar46
        '
        Me.TrackBar46.Location = New System.Drawing.Point(111, 183)
        Me.TrackBar46.Maximum = 100
        Me.TrackBar46.Minimum = 1
        Me.TrackBar46.Name = "TrackBar46"
        Me.TrackBar46.Size = New System.Drawing.Size(104, 42)
        Me.TrackBar46.TabIndex = 138
        Me.TrackBar46.TickFrequency = 10
        Me.TrackBar46.Value = 1
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(10, 190)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(95, 12)
        Me.Label92.TabIndex = 139
        Me.Label92.Text = "【贪婪者 徽章】"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(221, 148)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(11, 12)
        Me.Label89.TabIndex = 137
        Me.Label89.Text = "1"
        '
        'TrackBar45
        '
        Me.TrackBar45.Location = New System.Drawing.Point(111, 140)
        Me.TrackBar45.Maximum = 100
        Me.TrackBar45.Minimum = 1
        Me.TrackBar45.Name = "TrackBar45"
        Me.TrackBar45.Size = New System.Drawing.Size(104, 42)
        Me.TrackBar45.TabIndex = 135
        Me.TrackBar45.TickFrequency = 10
        Me.TrackBar45.Value = 1
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(10, 148)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(95, 12)
        Me.Label90.TabIndex = 136
        Me.Label90.Text = "【压碎者 徽章】"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(221, 108)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(11, 12)
        Me.Label87.TabIndex = 134
        Me.Label87.Text = "1"
        '
        'TrackBar44
        '
        Me.TrackBar44.Location = New System.Drawing.Point(111, 100)
        Me.TrackBar44.Maximum = 100
        Me.TrackBar44.Minimum = 1
        Me.TrackBar44.Name = "TrackBar44"
        Me.TrackBar44.Size = New System.Drawing.Size(104, 42)
        Me.TrackBar44.TabIndex = 132
        Me.TrackBar44.TickFrequency = 10
        Me.TrackBar44.Value = 1
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(10, 108)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(95, 12)
        Me.Label88.TabIndex = 133
        Me.Label88.Text = "【忠实者 徽章】"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(221, 67)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(11, 12)
        Me.Label85.TabIndex = 131
        Me.Label85.Text = "1"
        '
        'TrackBar43
        '
        Me.TrackBar43.Location = New System.Drawing.Point(111, 59)
        Me.TrackBar43.Maximum = 100
        Me.TrackBar43.Minimum = 1
        Me.TrackBar43.Name = "TrackBar43"
        Me.TrackBar43.Size = New System.Drawing.Size(104, 42)
        Me.TrackBar43.TabIndex = 129
        Me.TrackBar43.TickFrequency = 10
        Me.TrackBar43.Value = 1
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(10, 67)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(95, 12)
        Me.Label86.TabIndex = 130
        Me.Label86.Text = "【终节者 徽章】"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(221, 28)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(11, 12)
        Me.Label83.TabIndex = 128
        Me.Label83.Text = "1"
        '
        'TrackBar42
        '
        Me.TrackBar42.Location = New System.Drawing.Point(111, 20)
        Me.TrackBar42.Maximum = 100
        Me.TrackBar42.Minimum = 1
        Me.TrackBar42.Name = "TrackBar42"
        Me.TrackBar42.Size = New System.Drawing.Size(104, 42)
        Me.TrackBar42.TabIndex = 126
        Me.TrackBar42.TickFrequency = 10
        Me.TrackBar42.Value = 1
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(10, 28)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(95, 12)
        Me.Label84.TabIndex = 127
        Me.Label84.Text = "【歼灭者 徽章】"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(788, 785)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 23)
        Me.Button6.TabIndex = 65
        Me.Button6.Text = "启动游戏"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(975, 785)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 64
        Me.Button5.Text = "关闭程序"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(881, 785)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 63
        Me.Button4.Text = "使用帮助"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(975, 741)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 62
        Me.Button3.Text = "访问论坛"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(881, 741)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 61
        Me.Button2.Text = "还原默认"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(788, 741)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 60
        Me.Button1.Text = "保存设置"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.LinkLabel1)
        Me.GroupBox12.Controls.Add(Me.RadioButton2)
        Me.GroupBox12.Controls.Add(Me.RadioButton1)
        Me.GroupBox12.Location = New System.Drawing.Point(646, 735)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(128, 76)
        Me.GroupBox12.TabIndex = 66
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "启动模式"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.LinkColor = System.Drawing.Color.Green
        Me.LinkLabel1.Location = New System.Drawing.Point(93, 55)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(29, 12)
        Me.LinkLabel1.TabIndex = 2
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "说明"
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(6, 45)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.Text = "联网对战"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(6, 23)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "单机游戏"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.TextBox16)
        Me.GroupBox11.Controls.Add(Me.Label124)
        Me.GroupBox11.Controls.Add(Me.TextBox17)
        Me.GroupBox11.Controls.Add(Me.Label125)
        Me.GroupBox11.Controls.Add(Me.TextBox18)
        Me.GroupBox11.Controls.Add(Me.Label126)
        Me.GroupBox11.Controls.Add(Me.TextBox19)
        Me.GroupBox11.Controls.Add(Me.Label127)
        Me.GroupBox11.Controls.Add(Me.TextBox20)
        Me.GroupBox11.Controls.Add(Me.Label128)
        Me.GroupBox11.Controls.Add(Me.TextBox11)
        Me.GroupBox11.Controls.Add(Me.TextBox1)
        Me.GroupBox11.Controls.Add(Me.Label109)
        Me.GroupBox11.Controls.Add(Me.Label119)
        Me.GroupBox11.Controls.Add(Me.TextBox12)
        Me.GroupBox11.Controls.Add(Me.TextBox2)
        Me.GroupBox11.Controls.Add(Me.Label110)
        Me.GroupBox11.Controls.Add(Me.Label120)
        Me.GroupBox11.Controls.Add(Me.TextBox13)
        Me.GroupBox11.Controls.Add(Me.Label121)
        Me.GroupBox11.Controls.Add(Me.TextBox14)
        Me.GroupBox11.Controls.Add(Me.Label122)
        Me.GroupBox11.Controls.Add(Me.TextBox15)
        Me.GroupBox11.Controls.Add(Me.Label123)
        Me.GroupBox11.Controls.Add(Me.TextBox6)
        Me.GroupBox11.Controls.Add(Me.Label114)
        Me.GroupBox11.Controls.Add(Me.TextBox7)
        Me.GroupBox11.Controls.Add(Me.Label115)
        Me.GroupBox11.Controls.Add(Me.TextBox8)
        Me.GroupBox11.Controls.Add(Me.Label116)
        Me.GroupBox11.Controls.Add(Me.TextBox9)
        Me.GroupBox11.Controls.Add(Me.Label117)
        Me.GroupBox11.Controls.Add(Me.TextBox10)
        Me.GroupBox11.Controls.Add(Me.Label118)
        Me.GroupBox11.Controls.Add(Me.TextBox5)
        Me.GroupBox11.Controls.Add(Me.Label113)
        Me.GroupBox11.Controls.Add(Me.TextBox4)
        Me.GroupBox11.Controls.Add(Me.Label112)
        Me.GroupBox11.Controls.Add(Me.TextBox3)
        Me.GroupBox11.Controls.Add(Me.Label111)
        Me.GroupBox11.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox11.Location = New System.Drawing.Point(646, 442)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(411, 148)
        Me.GroupBox11.TabIndex = 67
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "英雄基础经验值设定 (只能填写整数) "
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(332, 122)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(52, 21)
        Me.TextBox16.TabIndex = 39
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Location = New System.Drawing.Point(297, 125)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(29, 12)
        Me.Label124.TabIndex = 38
        Me.Label124.Text = "16级"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(332, 96)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(52, 21)
        Me.TextBox17.TabIndex = 37
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Location = New System.Drawing.Point(297, 99)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(29, 12)
        Me.Label125.TabIndex = 36
        Me.Label125.Text = "17级"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(332, 70)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(52, 21)
        Me.TextBox18.TabIndex = 35
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Location = New System.Drawing.Point(297, 73)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(29, 12)
        Me.Label126.TabIndex = 34
        Me.Label126.Text = "18级"
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(332, 44)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(52, 21)
        Me.TextBox19.TabIndex = 33
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Location = New System.Drawing.Point(297, 47)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(29, 12)
        Me.Label127.TabIndex = 32
        Me.Label127.Text = "19级"
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(332, 18)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(52, 21)
        Me.TextBox20.TabIndex = 31
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Location = New System.Drawing.Point(297, 21)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(29, 12)
        Me.Label128.TabIndex = 30
        Me.Label128.Text = "20级"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(237, 122)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(52, 21)
        Me.TextBox11.TabIndex = 29
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(47, 122)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(52, 21)
        Me.TextBox1.TabIndex = 1
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(12, 125)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(29, 12)
        Me.Label109.TabIndex = 0
        Me.Label109.Text = "01级"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Location = New System.Drawing.Point(202, 125)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(29, 12)
        Me.Label119.TabIndex = 28
        Me.Label119.Text = "11级"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(237, 96)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(52, 21)
        Me.TextBox12.TabIndex = 27
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(47, 96)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(52, 21)
        Me.TextBox2.TabIndex = 3
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Location = New System.Drawing.Point(12, 99)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(29, 12)
        Me.Label110.TabIndex = 2
        Me.Label110.Text = "02级"
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Location = New System.Drawing.Point(202, 99)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(29, 12)
        Me.Label120.TabIndex = 26
        Me.Label120.Text = "12级"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(237, 70)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(52, 21)
        Me.TextBox13.TabIndex = 25
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Location = New System.Drawing.Point(202, 73)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(29, 12)
        Me.Label121.TabIndex = 24
        Me.Label121.Text = "13级"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(237, 44)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(52, 21)
        Me.TextBox14.TabIndex = 23
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Location = New System.Drawing.Point(202, 47)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(29, 12)
        Me.Label122.TabIndex = 22
        Me.Label122.Text = "14级"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(237, 18)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(52, 21)
        Me.TextBox15.TabIndex = 21
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Location = New System.Drawing.Point(202, 21)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(29, 12)
        Me.Label123.TabIndex = 20
        Me.Label123.Text = "15级"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(142, 122)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(52, 21)
        Me.TextBox6.TabIndex = 19
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Location = New System.Drawing.Point(107, 125)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(29, 12)
        Me.Label114.TabIndex = 18
        Me.Label114.Text = "06级"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(142, 96)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(52, 21)
        Me.TextBox7.TabIndex = 17
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Location = New System.Drawing.Point(107, 99)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(29, 12)
        Me.Label115.TabIndex = 16
        Me.Label115.Text = "07级"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(142, 70)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(52, 21)
        Me.TextBox8.TabIndex = 15
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Location = New System.Drawing.Point(107, 73)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(29, 12)
        Me.Label116.TabIndex = 14
        Me.Label116.Text = "08级"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(142, 44)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(52, 21)
        Me.TextBox9.TabIndex = 13
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Location = New System.Drawing.Point(107, 47)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(29, 12)
        Me.Label117.TabIndex = 12
        Me.Label117.Text = "09级"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(142, 18)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(52, 21)
        Me.TextBox10.TabIndex = 11
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Location = New System.Drawing.Point(107, 21)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(29, 12)
        Me.Label118.TabIndex = 10
        Me.Label118.Text = "10级"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(47, 18)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(52, 21)
        Me.TextBox5.TabIndex = 9
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Location = New System.Drawing.Point(12, 21)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(29, 12)
        Me.Label113.TabIndex = 8
        Me.Label113.Text = "05级"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(47, 43)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(52, 21)
        Me.TextBox4.TabIndex = 7
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(12, 46)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(29, 12)
        Me.Label112.TabIndex = 6
        Me.Label112.Text = "04级"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(47, 70)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(52, 21)
        Me.TextBox3.TabIndex = 5
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(12, 73)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(29, 12)
        Me.Label111.TabIndex = 4
        Me.Label111.Text = "03级"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.splash
        Me.PictureBox1.Location = New System.Drawing.Point(654, 583)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(393, 164)
        Me.PictureBox1.TabIndex = 59
        Me.PictureBox1.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1062, 820)
        Me.Controls.Add(Me.GroupBox11)
        Me.Controls.Add(Me.GroupBox12)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "《半神（Demigod）》游戏规则修改器 RC1版 【By Meldevex】"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.TrackBar10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.TrackBar13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.TrackBar16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.TrackBar19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.TrackBar22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.TrackBar24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.TrackBar28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar26, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.TrackBar31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.TrackBar41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar32, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar42, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub


End Class
