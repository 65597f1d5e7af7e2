Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.Fun = New System.Windows.Forms.TabPage
        Me.Button27 = New System.Windows.Forms.Button
        Me.Button26 = New System.Windows.Forms.Button
        Me.Button25 = New System.Windows.Forms.Button
        Me.Button24 = New System.Windows.Forms.Button
        Me.Button23 = New System.Windows.Forms.Button
        Me.Button22 = New System.Windows.Forms.Button
        Me.Button21 = New System.Windows.Forms.Button
        Me.Button20 = New System.Windows.Forms.Button
        Me.Button19 = New System.Windows.Forms.Button
        Me.Button18 = New System.Windows.Forms.Button
        Me.Button17 = New System.Windows.Forms.Button
        Me.Button16 = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.AxWindowsMediaPlayer1 = New AxWMPLib.AxWindowsMediaPlayer
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Transport = New System.Windows.Forms.TabPage
        Me.Button28 = New System.Windows.Forms.Button
        Me.Button29 = New System.Windows.Forms.Button
        Me.Button30 = New System.Windows.Forms.Button
        Me.Button31 = New System.Windows.Forms.Button
        Me.Button32 = New System.Windows.Forms.Button
        Me.Button60 = New System.Windows.Forms.Button
        Me.Button59 = New System.Windows.Forms.Button
        Me.Button58 = New System.Windows.Forms.Button
        Me.Button57 = New System.Windows.Forms.Button
        Me.Button56 = New System.Windows.Forms.Button
        Me.Button55 = New System.Windows.Forms.Button
        Me.Button54 = New System.Windows.Forms.Button
        Me.Button53 = New System.Windows.Forms.Button
        Me.Button52 = New System.Windows.Forms.Button
        Me.Button51 = New System.Windows.Forms.Button
        Me.Button50 = New System.Windows.Forms.Button
        Me.Button49 = New System.Windows.Forms.Button
        Me.Button48 = New System.Windows.Forms.Button
        Me.Button47 = New System.Windows.Forms.Button
        Me.Button46 = New System.Windows.Forms.Button
        Me.Button45 = New System.Windows.Forms.Button
        Me.Button44 = New System.Windows.Forms.Button
        Me.Button43 = New System.Windows.Forms.Button
        Me.Host = New System.Windows.Forms.TabPage
        Me.Button202 = New System.Windows.Forms.Button
        Me.Button203 = New System.Windows.Forms.Button
        Me.Button204 = New System.Windows.Forms.Button
        Me.Button205 = New System.Windows.Forms.Button
        Me.Button206 = New System.Windows.Forms.Button
        Me.Button207 = New System.Windows.Forms.Button
        Me.Button208 = New System.Windows.Forms.Button
        Me.Button201 = New System.Windows.Forms.Button
        Me.Button200 = New System.Windows.Forms.Button
        Me.Button199 = New System.Windows.Forms.Button
        Me.Button198 = New System.Windows.Forms.Button
        Me.Button197 = New System.Windows.Forms.Button
        Me.Button196 = New System.Windows.Forms.Button
        Me.Button195 = New System.Windows.Forms.Button
        Me.Button33 = New System.Windows.Forms.Button
        Me.Button34 = New System.Windows.Forms.Button
        Me.Button163 = New System.Windows.Forms.Button
        Me.Button35 = New System.Windows.Forms.Button
        Me.Button90 = New System.Windows.Forms.Button
        Me.Button36 = New System.Windows.Forms.Button
        Me.Button164 = New System.Windows.Forms.Button
        Me.Button37 = New System.Windows.Forms.Button
        Me.Button165 = New System.Windows.Forms.Button
        Me.Button89 = New System.Windows.Forms.Button
        Me.Button166 = New System.Windows.Forms.Button
        Me.Button88 = New System.Windows.Forms.Button
        Me.Button167 = New System.Windows.Forms.Button
        Me.Button168 = New System.Windows.Forms.Button
        Me.Button87 = New System.Windows.Forms.Button
        Me.Button169 = New System.Windows.Forms.Button
        Me.Button82 = New System.Windows.Forms.Button
        Me.Button170 = New System.Windows.Forms.Button
        Me.Button171 = New System.Windows.Forms.Button
        Me.Button86 = New System.Windows.Forms.Button
        Me.Button83 = New System.Windows.Forms.Button
        Me.Button85 = New System.Windows.Forms.Button
        Me.Button84 = New System.Windows.Forms.Button
        Me.Other = New System.Windows.Forms.TabPage
        Me.Button209 = New System.Windows.Forms.Button
        Me.Button210 = New System.Windows.Forms.Button
        Me.Button211 = New System.Windows.Forms.Button
        Me.Button212 = New System.Windows.Forms.Button
        Me.Button213 = New System.Windows.Forms.Button
        Me.Button214 = New System.Windows.Forms.Button
        Me.Button215 = New System.Windows.Forms.Button
        Me.Button38 = New System.Windows.Forms.Button
        Me.Button39 = New System.Windows.Forms.Button
        Me.Button81 = New System.Windows.Forms.Button
        Me.Button40 = New System.Windows.Forms.Button
        Me.Button72 = New System.Windows.Forms.Button
        Me.Button41 = New System.Windows.Forms.Button
        Me.Button80 = New System.Windows.Forms.Button
        Me.Button42 = New System.Windows.Forms.Button
        Me.Button79 = New System.Windows.Forms.Button
        Me.Button71 = New System.Windows.Forms.Button
        Me.Button78 = New System.Windows.Forms.Button
        Me.Button70 = New System.Windows.Forms.Button
        Me.Button77 = New System.Windows.Forms.Button
        Me.Button76 = New System.Windows.Forms.Button
        Me.Button69 = New System.Windows.Forms.Button
        Me.Button75 = New System.Windows.Forms.Button
        Me.Button61 = New System.Windows.Forms.Button
        Me.Button74 = New System.Windows.Forms.Button
        Me.Button73 = New System.Windows.Forms.Button
        Me.Button68 = New System.Windows.Forms.Button
        Me.Button62 = New System.Windows.Forms.Button
        Me.Button67 = New System.Windows.Forms.Button
        Me.Button63 = New System.Windows.Forms.Button
        Me.Button66 = New System.Windows.Forms.Button
        Me.Button64 = New System.Windows.Forms.Button
        Me.Button65 = New System.Windows.Forms.Button
        Me.Dance = New System.Windows.Forms.TabPage
        Me.Button109 = New System.Windows.Forms.Button
        Me.Button110 = New System.Windows.Forms.Button
        Me.Button111 = New System.Windows.Forms.Button
        Me.Button112 = New System.Windows.Forms.Button
        Me.Button113 = New System.Windows.Forms.Button
        Me.Button114 = New System.Windows.Forms.Button
        Me.Button103 = New System.Windows.Forms.Button
        Me.Button104 = New System.Windows.Forms.Button
        Me.Button105 = New System.Windows.Forms.Button
        Me.Button106 = New System.Windows.Forms.Button
        Me.Button107 = New System.Windows.Forms.Button
        Me.Button108 = New System.Windows.Forms.Button
        Me.Button97 = New System.Windows.Forms.Button
        Me.Button98 = New System.Windows.Forms.Button
        Me.Button99 = New System.Windows.Forms.Button
        Me.Button100 = New System.Windows.Forms.Button
        Me.Button101 = New System.Windows.Forms.Button
        Me.Button102 = New System.Windows.Forms.Button
        Me.Button96 = New System.Windows.Forms.Button
        Me.Button95 = New System.Windows.Forms.Button
        Me.Button94 = New System.Windows.Forms.Button
        Me.Button93 = New System.Windows.Forms.Button
        Me.Button92 = New System.Windows.Forms.Button
        Me.Button91 = New System.Windows.Forms.Button
        Me.People = New System.Windows.Forms.TabPage
        Me.Button115 = New System.Windows.Forms.Button
        Me.Button116 = New System.Windows.Forms.Button
        Me.Button117 = New System.Windows.Forms.Button
        Me.Button118 = New System.Windows.Forms.Button
        Me.Button119 = New System.Windows.Forms.Button
        Me.Button120 = New System.Windows.Forms.Button
        Me.Button121 = New System.Windows.Forms.Button
        Me.Button122 = New System.Windows.Forms.Button
        Me.Button123 = New System.Windows.Forms.Button
        Me.Button124 = New System.Windows.Forms.Button
        Me.Button125 = New System.Windows.Forms.Button
        Me.Button126 = New System.Windows.Forms.Button
        Me.Button127 = New System.Windows.Forms.Button
        Me.Button128 = New System.Windows.Forms.Button
        Me.Button129 = New System.Windows.Forms.Button
        Me.Button130 = New System.Windows.Forms.Button
        Me.Button131 = New System.Windows.Forms.Button
        Me.Button132 = New System.Windows.Forms.Button
        Me.Button133 = New System.Windows.Forms.Button
        Me.Button134 = New System.Windows.Forms.Button
        Me.Button135 = New System.Windows.Forms.Button
        Me.Button136 = New System.Windows.Forms.Button
        Me.Button137 = New System.Windows.Forms.Button
        Me.Button138 = New System.Windows.Forms.Button
        Me.RockAndRoll = New System.Windows.Forms.TabPage
        Me.Button157 = New System.Windows.Forms.Button
        Me.Button158 = New System.Windows.Forms.Button
        Me.Button159 = New System.Windows.Forms.Button
        Me.Button160 = New System.Windows.Forms.Button
        Me.Button161 = New System.Windows.Forms.Button
        Me.Button162 = New System.Windows.Forms.Button
        Me.Button151 = New System.Windows.Forms.Button
        Me.Button152 = New System.Windows.Forms.Button
        Me.Button153 = New System.Windows.Forms.Button
        Me.Button154 = New System.Windows.Forms.Button
        Me.Button155 = New System.Windows.Forms.Button
        Me.Button156 = New System.Windows.Forms.Button
        Me.Button145 = New System.Windows.Forms.Button
        Me.Button146 = New System.Windows.Forms.Button
        Me.Button147 = New System.Windows.Forms.Button
        Me.Button148 = New System.Windows.Forms.Button
        Me.Button149 = New System.Windows.Forms.Button
        Me.Button150 = New System.Windows.Forms.Button
        Me.Button139 = New System.Windows.Forms.Button
        Me.Button140 = New System.Windows.Forms.Button
        Me.Button141 = New System.Windows.Forms.Button
        Me.Button142 = New System.Windows.Forms.Button
        Me.Button143 = New System.Windows.Forms.Button
        Me.Button144 = New System.Windows.Forms.Button
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Button189 = New System.Windows.Forms.Button
        Me.Button190 = New System.Windows.Forms.Button
        Me.Button191 = New System.Windows.Forms.Button
        Me.Button192 = New System.Windows.Forms.Button
        Me.Button193 = New System.Windows.Forms.Button
        Me.Button194 = New System.Windows.Forms.Button
        Me.Button183 = New System.Windows.Forms.Button
        Me.Button184 = New System.Windows.Forms.Button
        Me.Button185 = New System.Windows.Forms.Button
        Me.Button186 = New System.Windows.Forms.Button
        Me.Button187 = New System.Windows.Forms.Button
        Me.Button188 = New System.Windows.Forms.Button
        Me.Button177 = New System.Windows.Forms.Button
        Me.Button178 = New System.Windows.Forms.Button
        Me.Button179 = New System.Windows.Forms.Button
        Me.Button180 = New System.Windows.Forms.Button
        Me.Button181 = New System.Windows.Forms.Button
        Me.Button182 = New System.Windows.Forms.Button
        Me.Button176 = New System.Windows.Forms.Button
        Me.Button175 = New System.Windows.Forms.Button
        Me.Button174 = New System.Windows.Forms.Button
        Me.Button173 = New System.Windows.Forms.Button
        Me.SelfDefine1 = New System.Windows.Forms.Button
        Me.Button172 = New System.Windows.Forms.Button
        Me.Note = New System.Windows.Forms.TabPage
        Me.Label9 = New System.Windows.Forms.Label
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel
        Me.Label3 = New System.Windows.Forms.Label
        Me.Button13 = New System.Windows.Forms.Button
        Me.OpenFile1 = New System.Windows.Forms.OpenFileDialog
        Me.TrackBar1 = New System.Windows.Forms.TrackBar
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.TabControl1.SuspendLayout()
        Me.Fun.SuspendLayout()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Transport.SuspendLayout()
        Me.Host.SuspendLayout()
        Me.Other.SuspendLayout()
        Me.Dance.SuspendLayout()
        Me.People.SuspendLayout()
        Me.RockAndRoll.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Note.SuspendLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.Fun)
        Me.TabControl1.Controls.Add(Me.Transport)
        Me.TabControl1.Controls.Add(Me.Host)
        Me.TabControl1.Controls.Add(Me.Other)
        Me.TabControl1.Controls.Add(Me.Dance)
        Me.TabControl1.Controls.Add(Me.People)
        Me.TabControl1.Controls.Add(Me.RockAndRoll)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.Note)
        Me.TabControl1.Location = New System.Drawing.Point(0, 1)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(561, 274)
        Me.TabControl1.TabIndex = 0
        '
        'Fun
        '
        Me.Fun.BackgroundImage = CType(resources.GetObject("Fun.BackgroundImage"), System.Drawing.Image)
        Me.Fun.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Fun.Controls.Add(Me.Button27)
        Me.Fun.Controls.Add(Me.Button26)
        Me.Fun.Controls.Add(Me.Button25)
        Me.Fun.Controls.Add(Me.Button24)
        Me.Fun.Controls.Add(Me.Button23)
        Me.Fun.Controls.Add(Me.Button22)
        Me.Fun.Controls.Add(Me.Button21)
        Me.Fun.Controls.Add(Me.Button20)
        Me.Fun.Controls.Add(Me.Button19)
        Me.Fun.Controls.Add(Me.Button18)
        Me.Fun.Controls.Add(Me.Button17)
        Me.Fun.Controls.Add(Me.Button16)
        Me.Fun.Controls.Add(Me.Button15)
        Me.Fun.Controls.Add(Me.Button14)
        Me.Fun.Controls.Add(Me.Button12)
        Me.Fun.Controls.Add(Me.Button11)
        Me.Fun.Controls.Add(Me.AxWindowsMediaPlayer1)
        Me.Fun.Controls.Add(Me.Button10)
        Me.Fun.Controls.Add(Me.Button9)
        Me.Fun.Controls.Add(Me.Button1)
        Me.Fun.Controls.Add(Me.Button8)
        Me.Fun.Controls.Add(Me.Button2)
        Me.Fun.Controls.Add(Me.Button7)
        Me.Fun.Controls.Add(Me.Button3)
        Me.Fun.Controls.Add(Me.Button6)
        Me.Fun.Controls.Add(Me.Button4)
        Me.Fun.Controls.Add(Me.Button5)
        Me.Fun.Location = New System.Drawing.Point(4, 22)
        Me.Fun.Name = "Fun"
        Me.Fun.Padding = New System.Windows.Forms.Padding(3)
        Me.Fun.Size = New System.Drawing.Size(553, 248)
        Me.Fun.TabIndex = 0
        Me.Fun.Text = "搞笑音效"
        Me.Fun.UseVisualStyleBackColor = True
        '
        'Button27
        '
        Me.Button27.Location = New System.Drawing.Point(454, 152)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(82, 29)
        Me.Button27.TabIndex = 37
        Me.Button27.Text = "自定義⑤"
        Me.Button27.UseVisualStyleBackColor = True
        '
        'Button26
        '
        Me.Button26.Location = New System.Drawing.Point(345, 152)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(82, 29)
        Me.Button26.TabIndex = 36
        Me.Button26.Text = "自定義④"
        Me.Button26.UseVisualStyleBackColor = True
        '
        'Button25
        '
        Me.Button25.Location = New System.Drawing.Point(236, 152)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(82, 29)
        Me.Button25.TabIndex = 35
        Me.Button25.Text = "自定義③"
        Me.Button25.UseVisualStyleBackColor = True
        '
        'Button24
        '
        Me.Button24.Location = New System.Drawing.Point(127, 152)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(82, 29)
        Me.Button24.TabIndex = 34
        Me.Button24.Text = "自定義②"
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Button23
        '
        Me.Button23.Location = New System.Drawing.Point(18, 152)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(82, 29)
        Me.Button23.TabIndex = 33
        Me.Button23.Text = "自定義①"
        Me.Button23.UseVisualStyleBackColor = True
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.Cyan
        Me.Button22.Location = New System.Drawing.Point(472, 87)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(69, 25)
        Me.Button22.TabIndex = 32
        Me.Button22.Text = "魔幻"
        Me.Button22.UseVisualStyleBackColor = False
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.Lime
        Me.Button21.Location = New System.Drawing.Point(397, 87)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(69, 25)
        Me.Button21.TabIndex = 31
        Me.Button21.Text = "常用⑧"
        Me.Button21.UseVisualStyleBackColor = False
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.Lime
        Me.Button20.Location = New System.Drawing.Point(322, 87)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(69, 25)
        Me.Button20.TabIndex = 30
        Me.Button20.Text = "常用⑦"
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.Lime
        Me.Button19.Location = New System.Drawing.Point(472, 57)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(69, 25)
        Me.Button19.TabIndex = 29
        Me.Button19.Text = "常用⑥"
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.Lime
        Me.Button18.Location = New System.Drawing.Point(397, 57)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(69, 25)
        Me.Button18.TabIndex = 28
        Me.Button18.Text = "常用⑤"
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.Lime
        Me.Button17.Location = New System.Drawing.Point(322, 57)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(69, 25)
        Me.Button17.TabIndex = 27
        Me.Button17.Text = "常用④"
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.Lime
        Me.Button16.Location = New System.Drawing.Point(472, 27)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(69, 25)
        Me.Button16.TabIndex = 26
        Me.Button16.Text = "常用③"
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.Lime
        Me.Button15.Location = New System.Drawing.Point(397, 27)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(69, 25)
        Me.Button15.TabIndex = 25
        Me.Button15.Text = "常用②"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.Lime
        Me.Button14.Location = New System.Drawing.Point(322, 27)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(69, 25)
        Me.Button14.TabIndex = 24
        Me.Button14.Text = "常用①"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button12.Location = New System.Drawing.Point(232, 88)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(69, 25)
        Me.Button12.TabIndex = 23
        Me.Button12.Text = "劍刺"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button11.Location = New System.Drawing.Point(158, 89)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(69, 25)
        Me.Button11.TabIndex = 22
        Me.Button11.Text = "救命啊"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'AxWindowsMediaPlayer1
        '
        Me.AxWindowsMediaPlayer1.Enabled = True
        Me.AxWindowsMediaPlayer1.Location = New System.Drawing.Point(-4, 212)
        Me.AxWindowsMediaPlayer1.Name = "AxWindowsMediaPlayer1"
        Me.AxWindowsMediaPlayer1.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWindowsMediaPlayer1.Size = New System.Drawing.Size(53, 37)
        Me.AxWindowsMediaPlayer1.TabIndex = 1
        Me.AxWindowsMediaPlayer1.Visible = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button10.Location = New System.Drawing.Point(83, 89)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(69, 25)
        Me.Button10.TabIndex = 21
        Me.Button10.Text = "邪惡笑聲"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button9.Location = New System.Drawing.Point(8, 89)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(69, 25)
        Me.Button9.TabIndex = 20
        Me.Button9.Text = "星馳怪笑"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button1.Location = New System.Drawing.Point(8, 27)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(69, 25)
        Me.Button1.TabIndex = 12
        Me.Button1.Text = "多人笑聲"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button8.Location = New System.Drawing.Point(232, 57)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(69, 25)
        Me.Button8.TabIndex = 19
        Me.Button8.Text = "鼾聲"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button2.Location = New System.Drawing.Point(83, 27)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(69, 25)
        Me.Button2.TabIndex = 13
        Me.Button2.Text = "放屁聲"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button7.Location = New System.Drawing.Point(158, 58)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(69, 25)
        Me.Button7.TabIndex = 18
        Me.Button7.Text = "飽嗝"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button3.Location = New System.Drawing.Point(158, 27)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(69, 25)
        Me.Button3.TabIndex = 14
        Me.Button3.Text = "奸笑"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button6.Location = New System.Drawing.Point(83, 58)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(69, 25)
        Me.Button6.TabIndex = 17
        Me.Button6.Text = "搖滾"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button4.Location = New System.Drawing.Point(232, 26)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(69, 25)
        Me.Button4.TabIndex = 15
        Me.Button4.Text = "鬼叫女"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button5.Location = New System.Drawing.Point(8, 58)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(69, 25)
        Me.Button5.TabIndex = 16
        Me.Button5.Text = "尖叫聲"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Transport
        '
        Me.Transport.BackgroundImage = CType(resources.GetObject("Transport.BackgroundImage"), System.Drawing.Image)
        Me.Transport.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Transport.Controls.Add(Me.Button28)
        Me.Transport.Controls.Add(Me.Button29)
        Me.Transport.Controls.Add(Me.Button30)
        Me.Transport.Controls.Add(Me.Button31)
        Me.Transport.Controls.Add(Me.Button32)
        Me.Transport.Controls.Add(Me.Button60)
        Me.Transport.Controls.Add(Me.Button59)
        Me.Transport.Controls.Add(Me.Button58)
        Me.Transport.Controls.Add(Me.Button57)
        Me.Transport.Controls.Add(Me.Button56)
        Me.Transport.Controls.Add(Me.Button55)
        Me.Transport.Controls.Add(Me.Button54)
        Me.Transport.Controls.Add(Me.Button53)
        Me.Transport.Controls.Add(Me.Button52)
        Me.Transport.Controls.Add(Me.Button51)
        Me.Transport.Controls.Add(Me.Button50)
        Me.Transport.Controls.Add(Me.Button49)
        Me.Transport.Controls.Add(Me.Button48)
        Me.Transport.Controls.Add(Me.Button47)
        Me.Transport.Controls.Add(Me.Button46)
        Me.Transport.Controls.Add(Me.Button45)
        Me.Transport.Controls.Add(Me.Button44)
        Me.Transport.Controls.Add(Me.Button43)
        Me.Transport.Location = New System.Drawing.Point(4, 22)
        Me.Transport.Name = "Transport"
        Me.Transport.Padding = New System.Windows.Forms.Padding(3)
        Me.Transport.Size = New System.Drawing.Size(553, 248)
        Me.Transport.TabIndex = 1
        Me.Transport.Text = "交通音效"
        Me.Transport.UseVisualStyleBackColor = True
        '
        'Button28
        '
        Me.Button28.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button28.ForeColor = System.Drawing.Color.Black
        Me.Button28.Location = New System.Drawing.Point(450, 175)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(82, 29)
        Me.Button28.TabIndex = 35
        Me.Button28.Text = "自定義⑤"
        Me.Button28.UseVisualStyleBackColor = True
        '
        'Button29
        '
        Me.Button29.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button29.ForeColor = System.Drawing.Color.Black
        Me.Button29.Location = New System.Drawing.Point(341, 175)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(82, 29)
        Me.Button29.TabIndex = 34
        Me.Button29.Text = "自定義④"
        Me.Button29.UseVisualStyleBackColor = True
        '
        'Button30
        '
        Me.Button30.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button30.ForeColor = System.Drawing.Color.Black
        Me.Button30.Location = New System.Drawing.Point(232, 175)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(82, 29)
        Me.Button30.TabIndex = 33
        Me.Button30.Text = "自定義③"
        Me.Button30.UseVisualStyleBackColor = True
        '
        'Button31
        '
        Me.Button31.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button31.ForeColor = System.Drawing.Color.Black
        Me.Button31.Location = New System.Drawing.Point(123, 175)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(82, 29)
        Me.Button31.TabIndex = 32
        Me.Button31.Text = "自定義②"
        Me.Button31.UseVisualStyleBackColor = True
        '
        'Button32
        '
        Me.Button32.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button32.ForeColor = System.Drawing.Color.Black
        Me.Button32.Location = New System.Drawing.Point(14, 175)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(82, 29)
        Me.Button32.TabIndex = 31
        Me.Button32.Text = "自定義①"
        Me.Button32.UseVisualStyleBackColor = True
        '
        'Button60
        '
        Me.Button60.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button60.ForeColor = System.Drawing.Color.Black
        Me.Button60.Location = New System.Drawing.Point(457, 88)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(69, 25)
        Me.Button60.TabIndex = 30
        Me.Button60.Text = "自定義"
        Me.Button60.UseVisualStyleBackColor = False
        '
        'Button59
        '
        Me.Button59.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button59.ForeColor = System.Drawing.Color.Black
        Me.Button59.Location = New System.Drawing.Point(356, 88)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(69, 25)
        Me.Button59.TabIndex = 29
        Me.Button59.Text = "自定義"
        Me.Button59.UseVisualStyleBackColor = False
        '
        'Button58
        '
        Me.Button58.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button58.ForeColor = System.Drawing.Color.Black
        Me.Button58.Location = New System.Drawing.Point(457, 57)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(69, 25)
        Me.Button58.TabIndex = 28
        Me.Button58.Text = "自定義"
        Me.Button58.UseVisualStyleBackColor = False
        '
        'Button57
        '
        Me.Button57.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button57.ForeColor = System.Drawing.Color.Black
        Me.Button57.Location = New System.Drawing.Point(356, 57)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(69, 25)
        Me.Button57.TabIndex = 27
        Me.Button57.Text = "直升機"
        Me.Button57.UseVisualStyleBackColor = False
        '
        'Button56
        '
        Me.Button56.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button56.ForeColor = System.Drawing.Color.Black
        Me.Button56.Location = New System.Drawing.Point(456, 26)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(69, 25)
        Me.Button56.TabIndex = 26
        Me.Button56.Text = "甩尾"
        Me.Button56.UseVisualStyleBackColor = False
        '
        'Button55
        '
        Me.Button55.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button55.ForeColor = System.Drawing.Color.Black
        Me.Button55.Location = New System.Drawing.Point(356, 26)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(69, 25)
        Me.Button55.TabIndex = 25
        Me.Button55.Text = "刹車"
        Me.Button55.UseVisualStyleBackColor = False
        '
        'Button54
        '
        Me.Button54.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button54.ForeColor = System.Drawing.Color.Black
        Me.Button54.Location = New System.Drawing.Point(245, 88)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(69, 25)
        Me.Button54.TabIndex = 24
        Me.Button54.Text = "坦克"
        Me.Button54.UseVisualStyleBackColor = False
        '
        'Button53
        '
        Me.Button53.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button53.ForeColor = System.Drawing.Color.Black
        Me.Button53.Location = New System.Drawing.Point(170, 88)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(69, 25)
        Me.Button53.TabIndex = 23
        Me.Button53.Text = "吉普車"
        Me.Button53.UseVisualStyleBackColor = False
        '
        'Button52
        '
        Me.Button52.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button52.ForeColor = System.Drawing.Color.Black
        Me.Button52.Location = New System.Drawing.Point(95, 88)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(69, 25)
        Me.Button52.TabIndex = 22
        Me.Button52.Text = "鈴聲"
        Me.Button52.UseVisualStyleBackColor = False
        '
        'Button51
        '
        Me.Button51.BackColor = System.Drawing.Color.Gray
        Me.Button51.ForeColor = System.Drawing.Color.Black
        Me.Button51.Location = New System.Drawing.Point(20, 88)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(69, 25)
        Me.Button51.TabIndex = 21
        Me.Button51.Text = "電車"
        Me.Button51.UseVisualStyleBackColor = False
        '
        'Button50
        '
        Me.Button50.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button50.ForeColor = System.Drawing.Color.Black
        Me.Button50.Location = New System.Drawing.Point(245, 57)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(69, 25)
        Me.Button50.TabIndex = 20
        Me.Button50.Text = "汽車鳴笛"
        Me.Button50.UseVisualStyleBackColor = False
        '
        'Button49
        '
        Me.Button49.BackColor = System.Drawing.Color.Fuchsia
        Me.Button49.ForeColor = System.Drawing.Color.Black
        Me.Button49.Location = New System.Drawing.Point(170, 57)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(69, 25)
        Me.Button49.TabIndex = 19
        Me.Button49.Text = "汽車"
        Me.Button49.UseVisualStyleBackColor = False
        '
        'Button48
        '
        Me.Button48.BackColor = System.Drawing.Color.Aqua
        Me.Button48.ForeColor = System.Drawing.Color.Black
        Me.Button48.Location = New System.Drawing.Point(95, 57)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(69, 25)
        Me.Button48.TabIndex = 18
        Me.Button48.Text = "摩托車"
        Me.Button48.UseVisualStyleBackColor = False
        '
        'Button47
        '
        Me.Button47.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button47.ForeColor = System.Drawing.Color.Black
        Me.Button47.Location = New System.Drawing.Point(20, 57)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(69, 25)
        Me.Button47.TabIndex = 17
        Me.Button47.Text = "警車"
        Me.Button47.UseVisualStyleBackColor = False
        '
        'Button46
        '
        Me.Button46.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button46.ForeColor = System.Drawing.Color.Black
        Me.Button46.Location = New System.Drawing.Point(245, 26)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(69, 25)
        Me.Button46.TabIndex = 16
        Me.Button46.Text = "耕耘車"
        Me.Button46.UseVisualStyleBackColor = False
        '
        'Button45
        '
        Me.Button45.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button45.ForeColor = System.Drawing.Color.Black
        Me.Button45.Location = New System.Drawing.Point(170, 26)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(69, 25)
        Me.Button45.TabIndex = 15
        Me.Button45.Text = "救護車"
        Me.Button45.UseVisualStyleBackColor = False
        '
        'Button44
        '
        Me.Button44.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button44.ForeColor = System.Drawing.Color.Black
        Me.Button44.Location = New System.Drawing.Point(95, 26)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(69, 25)
        Me.Button44.TabIndex = 14
        Me.Button44.Text = "火車"
        Me.Button44.UseVisualStyleBackColor = False
        '
        'Button43
        '
        Me.Button43.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button43.ForeColor = System.Drawing.Color.Black
        Me.Button43.Location = New System.Drawing.Point(20, 26)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(69, 25)
        Me.Button43.TabIndex = 13
        Me.Button43.Text = "貨車"
        Me.Button43.UseVisualStyleBackColor = False
        '
        'Host
        '
        Me.Host.BackgroundImage = CType(resources.GetObject("Host.BackgroundImage"), System.Drawing.Image)
        Me.Host.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Host.Controls.Add(Me.Button202)
        Me.Host.Controls.Add(Me.Button203)
        Me.Host.Controls.Add(Me.Button204)
        Me.Host.Controls.Add(Me.Button205)
        Me.Host.Controls.Add(Me.Button206)
        Me.Host.Controls.Add(Me.Button207)
        Me.Host.Controls.Add(Me.Button208)
        Me.Host.Controls.Add(Me.Button201)
        Me.Host.Controls.Add(Me.Button200)
        Me.Host.Controls.Add(Me.Button199)
        Me.Host.Controls.Add(Me.Button198)
        Me.Host.Controls.Add(Me.Button197)
        Me.Host.Controls.Add(Me.Button196)
        Me.Host.Controls.Add(Me.Button195)
        Me.Host.Controls.Add(Me.Button33)
        Me.Host.Controls.Add(Me.Button34)
        Me.Host.Controls.Add(Me.Button163)
        Me.Host.Controls.Add(Me.Button35)
        Me.Host.Controls.Add(Me.Button90)
        Me.Host.Controls.Add(Me.Button36)
        Me.Host.Controls.Add(Me.Button164)
        Me.Host.Controls.Add(Me.Button37)
        Me.Host.Controls.Add(Me.Button165)
        Me.Host.Controls.Add(Me.Button89)
        Me.Host.Controls.Add(Me.Button166)
        Me.Host.Controls.Add(Me.Button88)
        Me.Host.Controls.Add(Me.Button167)
        Me.Host.Controls.Add(Me.Button168)
        Me.Host.Controls.Add(Me.Button87)
        Me.Host.Controls.Add(Me.Button169)
        Me.Host.Controls.Add(Me.Button82)
        Me.Host.Controls.Add(Me.Button170)
        Me.Host.Controls.Add(Me.Button171)
        Me.Host.Controls.Add(Me.Button86)
        Me.Host.Controls.Add(Me.Button83)
        Me.Host.Controls.Add(Me.Button85)
        Me.Host.Controls.Add(Me.Button84)
        Me.Host.Location = New System.Drawing.Point(4, 22)
        Me.Host.Name = "Host"
        Me.Host.Size = New System.Drawing.Size(553, 248)
        Me.Host.TabIndex = 2
        Me.Host.Text = "主持人專用"
        Me.Host.UseVisualStyleBackColor = True
        '
        'Button202
        '
        Me.Button202.Location = New System.Drawing.Point(452, 214)
        Me.Button202.Name = "Button202"
        Me.Button202.Size = New System.Drawing.Size(50, 22)
        Me.Button202.TabIndex = 31
        Me.Button202.Text = "常用14"
        Me.Button202.UseVisualStyleBackColor = True
        '
        'Button203
        '
        Me.Button203.Location = New System.Drawing.Point(382, 214)
        Me.Button203.Name = "Button203"
        Me.Button203.Size = New System.Drawing.Size(50, 22)
        Me.Button203.TabIndex = 30
        Me.Button203.Text = "常用13"
        Me.Button203.UseVisualStyleBackColor = True
        '
        'Button204
        '
        Me.Button204.Location = New System.Drawing.Point(312, 214)
        Me.Button204.Name = "Button204"
        Me.Button204.Size = New System.Drawing.Size(50, 22)
        Me.Button204.TabIndex = 29
        Me.Button204.Text = "常用12"
        Me.Button204.UseVisualStyleBackColor = True
        '
        'Button205
        '
        Me.Button205.Location = New System.Drawing.Point(242, 214)
        Me.Button205.Name = "Button205"
        Me.Button205.Size = New System.Drawing.Size(50, 22)
        Me.Button205.TabIndex = 28
        Me.Button205.Text = "常用11"
        Me.Button205.UseVisualStyleBackColor = True
        '
        'Button206
        '
        Me.Button206.Location = New System.Drawing.Point(172, 214)
        Me.Button206.Name = "Button206"
        Me.Button206.Size = New System.Drawing.Size(50, 22)
        Me.Button206.TabIndex = 27
        Me.Button206.Text = "常用10"
        Me.Button206.UseVisualStyleBackColor = True
        '
        'Button207
        '
        Me.Button207.Location = New System.Drawing.Point(102, 214)
        Me.Button207.Name = "Button207"
        Me.Button207.Size = New System.Drawing.Size(50, 22)
        Me.Button207.TabIndex = 26
        Me.Button207.Text = "常用9"
        Me.Button207.UseVisualStyleBackColor = True
        '
        'Button208
        '
        Me.Button208.Location = New System.Drawing.Point(32, 214)
        Me.Button208.Name = "Button208"
        Me.Button208.Size = New System.Drawing.Size(50, 22)
        Me.Button208.TabIndex = 25
        Me.Button208.Text = "常用8"
        Me.Button208.UseVisualStyleBackColor = True
        '
        'Button201
        '
        Me.Button201.Location = New System.Drawing.Point(452, 140)
        Me.Button201.Name = "Button201"
        Me.Button201.Size = New System.Drawing.Size(50, 22)
        Me.Button201.TabIndex = 24
        Me.Button201.Text = "常用7"
        Me.Button201.UseVisualStyleBackColor = True
        '
        'Button200
        '
        Me.Button200.Location = New System.Drawing.Point(382, 140)
        Me.Button200.Name = "Button200"
        Me.Button200.Size = New System.Drawing.Size(50, 22)
        Me.Button200.TabIndex = 23
        Me.Button200.Text = "常用6"
        Me.Button200.UseVisualStyleBackColor = True
        '
        'Button199
        '
        Me.Button199.Location = New System.Drawing.Point(312, 140)
        Me.Button199.Name = "Button199"
        Me.Button199.Size = New System.Drawing.Size(50, 22)
        Me.Button199.TabIndex = 22
        Me.Button199.Text = "常用5"
        Me.Button199.UseVisualStyleBackColor = True
        '
        'Button198
        '
        Me.Button198.Location = New System.Drawing.Point(242, 140)
        Me.Button198.Name = "Button198"
        Me.Button198.Size = New System.Drawing.Size(50, 22)
        Me.Button198.TabIndex = 21
        Me.Button198.Text = "常用4"
        Me.Button198.UseVisualStyleBackColor = True
        '
        'Button197
        '
        Me.Button197.Location = New System.Drawing.Point(172, 140)
        Me.Button197.Name = "Button197"
        Me.Button197.Size = New System.Drawing.Size(50, 22)
        Me.Button197.TabIndex = 20
        Me.Button197.Text = "常用3"
        Me.Button197.UseVisualStyleBackColor = True
        '
        'Button196
        '
        Me.Button196.Location = New System.Drawing.Point(102, 140)
        Me.Button196.Name = "Button196"
        Me.Button196.Size = New System.Drawing.Size(50, 22)
        Me.Button196.TabIndex = 19
        Me.Button196.Text = "常用2"
        Me.Button196.UseVisualStyleBackColor = True
        '
        'Button195
        '
        Me.Button195.Location = New System.Drawing.Point(32, 140)
        Me.Button195.Name = "Button195"
        Me.Button195.Size = New System.Drawing.Size(50, 22)
        Me.Button195.TabIndex = 18
        Me.Button195.Text = "常用1"
        Me.Button195.UseVisualStyleBackColor = True
        '
        'Button33
        '
        Me.Button33.Location = New System.Drawing.Point(451, 168)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(82, 29)
        Me.Button33.TabIndex = 4
        Me.Button33.Text = "自定義⑤"
        Me.Button33.UseVisualStyleBackColor = True
        '
        'Button34
        '
        Me.Button34.Location = New System.Drawing.Point(342, 168)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(82, 29)
        Me.Button34.TabIndex = 3
        Me.Button34.Text = "自定義④"
        Me.Button34.UseVisualStyleBackColor = True
        '
        'Button163
        '
        Me.Button163.BackColor = System.Drawing.Color.Yellow
        Me.Button163.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button163.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button163.Location = New System.Drawing.Point(472, 97)
        Me.Button163.Name = "Button163"
        Me.Button163.Size = New System.Drawing.Size(72, 25)
        Me.Button163.TabIndex = 17
        Me.Button163.Text = "摔門"
        Me.Button163.UseVisualStyleBackColor = False
        '
        'Button35
        '
        Me.Button35.Location = New System.Drawing.Point(233, 168)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(82, 29)
        Me.Button35.TabIndex = 2
        Me.Button35.Text = "自定義③"
        Me.Button35.UseVisualStyleBackColor = True
        '
        'Button90
        '
        Me.Button90.BackColor = System.Drawing.Color.Yellow
        Me.Button90.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button90.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button90.Location = New System.Drawing.Point(176, 96)
        Me.Button90.Name = "Button90"
        Me.Button90.Size = New System.Drawing.Size(72, 25)
        Me.Button90.TabIndex = 8
        Me.Button90.Text = "音效吉他"
        Me.Button90.UseVisualStyleBackColor = False
        '
        'Button36
        '
        Me.Button36.Location = New System.Drawing.Point(124, 168)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(82, 29)
        Me.Button36.TabIndex = 1
        Me.Button36.Text = "自定義②"
        Me.Button36.UseVisualStyleBackColor = True
        '
        'Button164
        '
        Me.Button164.BackColor = System.Drawing.Color.Yellow
        Me.Button164.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button164.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button164.Location = New System.Drawing.Point(394, 97)
        Me.Button164.Name = "Button164"
        Me.Button164.Size = New System.Drawing.Size(72, 25)
        Me.Button164.TabIndex = 16
        Me.Button164.Text = "機槍掃射"
        Me.Button164.UseVisualStyleBackColor = False
        '
        'Button37
        '
        Me.Button37.Location = New System.Drawing.Point(15, 168)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(82, 29)
        Me.Button37.TabIndex = 0
        Me.Button37.Text = "自定義①"
        Me.Button37.UseVisualStyleBackColor = True
        '
        'Button165
        '
        Me.Button165.BackColor = System.Drawing.Color.Yellow
        Me.Button165.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button165.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button165.Location = New System.Drawing.Point(316, 97)
        Me.Button165.Name = "Button165"
        Me.Button165.Size = New System.Drawing.Size(72, 25)
        Me.Button165.TabIndex = 15
        Me.Button165.Text = "挨拳"
        Me.Button165.UseVisualStyleBackColor = False
        '
        'Button89
        '
        Me.Button89.BackColor = System.Drawing.Color.Yellow
        Me.Button89.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button89.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button89.Location = New System.Drawing.Point(98, 96)
        Me.Button89.Name = "Button89"
        Me.Button89.Size = New System.Drawing.Size(72, 25)
        Me.Button89.TabIndex = 7
        Me.Button89.Text = "群眾笑聲"
        Me.Button89.UseVisualStyleBackColor = False
        '
        'Button166
        '
        Me.Button166.BackColor = System.Drawing.Color.Yellow
        Me.Button166.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button166.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button166.Location = New System.Drawing.Point(472, 66)
        Me.Button166.Name = "Button166"
        Me.Button166.Size = New System.Drawing.Size(72, 25)
        Me.Button166.TabIndex = 14
        Me.Button166.Text = "嬰兒哭聲"
        Me.Button166.UseVisualStyleBackColor = False
        '
        'Button88
        '
        Me.Button88.BackColor = System.Drawing.Color.Yellow
        Me.Button88.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button88.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button88.Location = New System.Drawing.Point(20, 96)
        Me.Button88.Name = "Button88"
        Me.Button88.Size = New System.Drawing.Size(72, 25)
        Me.Button88.TabIndex = 6
        Me.Button88.Text = "熱烈掌聲"
        Me.Button88.UseVisualStyleBackColor = False
        '
        'Button167
        '
        Me.Button167.BackColor = System.Drawing.Color.Yellow
        Me.Button167.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button167.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button167.Location = New System.Drawing.Point(394, 66)
        Me.Button167.Name = "Button167"
        Me.Button167.Size = New System.Drawing.Size(72, 25)
        Me.Button167.TabIndex = 13
        Me.Button167.Text = "嬰兒笑聲"
        Me.Button167.UseVisualStyleBackColor = False
        '
        'Button168
        '
        Me.Button168.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button168.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button168.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button168.Location = New System.Drawing.Point(316, 66)
        Me.Button168.Name = "Button168"
        Me.Button168.Size = New System.Drawing.Size(72, 25)
        Me.Button168.TabIndex = 12
        Me.Button168.Text = "超級瑪麗"
        Me.Button168.UseVisualStyleBackColor = False
        '
        'Button87
        '
        Me.Button87.BackColor = System.Drawing.Color.Yellow
        Me.Button87.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button87.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button87.Location = New System.Drawing.Point(176, 65)
        Me.Button87.Name = "Button87"
        Me.Button87.Size = New System.Drawing.Size(72, 25)
        Me.Button87.TabIndex = 5
        Me.Button87.Text = "鬼火"
        Me.Button87.UseVisualStyleBackColor = False
        '
        'Button169
        '
        Me.Button169.BackColor = System.Drawing.Color.Yellow
        Me.Button169.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button169.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button169.Location = New System.Drawing.Point(472, 35)
        Me.Button169.Name = "Button169"
        Me.Button169.Size = New System.Drawing.Size(72, 25)
        Me.Button169.TabIndex = 11
        Me.Button169.Text = "哇哇叫"
        Me.Button169.UseVisualStyleBackColor = False
        '
        'Button82
        '
        Me.Button82.BackColor = System.Drawing.Color.Yellow
        Me.Button82.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button82.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button82.Location = New System.Drawing.Point(20, 34)
        Me.Button82.Name = "Button82"
        Me.Button82.Size = New System.Drawing.Size(72, 25)
        Me.Button82.TabIndex = 0
        Me.Button82.Text = "秒錶"
        Me.Button82.UseVisualStyleBackColor = False
        '
        'Button170
        '
        Me.Button170.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button170.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button170.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button170.Location = New System.Drawing.Point(394, 34)
        Me.Button170.Name = "Button170"
        Me.Button170.Size = New System.Drawing.Size(72, 25)
        Me.Button170.TabIndex = 10
        Me.Button170.Text = "烏鴉飛過"
        Me.Button170.UseVisualStyleBackColor = False
        '
        'Button171
        '
        Me.Button171.BackColor = System.Drawing.Color.Yellow
        Me.Button171.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button171.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button171.Location = New System.Drawing.Point(316, 35)
        Me.Button171.Name = "Button171"
        Me.Button171.Size = New System.Drawing.Size(72, 25)
        Me.Button171.TabIndex = 9
        Me.Button171.Text = "緊張"
        Me.Button171.UseVisualStyleBackColor = False
        '
        'Button86
        '
        Me.Button86.BackColor = System.Drawing.Color.Yellow
        Me.Button86.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button86.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button86.Location = New System.Drawing.Point(98, 65)
        Me.Button86.Name = "Button86"
        Me.Button86.Size = New System.Drawing.Size(72, 25)
        Me.Button86.TabIndex = 4
        Me.Button86.Text = "歡呼掌聲"
        Me.Button86.UseVisualStyleBackColor = False
        '
        'Button83
        '
        Me.Button83.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button83.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button83.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button83.Location = New System.Drawing.Point(98, 33)
        Me.Button83.Name = "Button83"
        Me.Button83.Size = New System.Drawing.Size(72, 25)
        Me.Button83.TabIndex = 1
        Me.Button83.Text = "趣味①"
        Me.Button83.UseVisualStyleBackColor = False
        '
        'Button85
        '
        Me.Button85.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button85.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button85.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button85.Location = New System.Drawing.Point(20, 65)
        Me.Button85.Name = "Button85"
        Me.Button85.Size = New System.Drawing.Size(72, 25)
        Me.Button85.TabIndex = 3
        Me.Button85.Text = "趣味③"
        Me.Button85.UseVisualStyleBackColor = False
        '
        'Button84
        '
        Me.Button84.BackColor = System.Drawing.Color.Yellow
        Me.Button84.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button84.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button84.Location = New System.Drawing.Point(176, 34)
        Me.Button84.Name = "Button84"
        Me.Button84.Size = New System.Drawing.Size(72, 25)
        Me.Button84.TabIndex = 2
        Me.Button84.Text = "風趣②"
        Me.Button84.UseVisualStyleBackColor = False
        '
        'Other
        '
        Me.Other.BackColor = System.Drawing.Color.Transparent
        Me.Other.BackgroundImage = CType(resources.GetObject("Other.BackgroundImage"), System.Drawing.Image)
        Me.Other.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Other.Controls.Add(Me.Button209)
        Me.Other.Controls.Add(Me.Button210)
        Me.Other.Controls.Add(Me.Button211)
        Me.Other.Controls.Add(Me.Button212)
        Me.Other.Controls.Add(Me.Button213)
        Me.Other.Controls.Add(Me.Button214)
        Me.Other.Controls.Add(Me.Button215)
        Me.Other.Controls.Add(Me.Button38)
        Me.Other.Controls.Add(Me.Button39)
        Me.Other.Controls.Add(Me.Button81)
        Me.Other.Controls.Add(Me.Button40)
        Me.Other.Controls.Add(Me.Button72)
        Me.Other.Controls.Add(Me.Button41)
        Me.Other.Controls.Add(Me.Button80)
        Me.Other.Controls.Add(Me.Button42)
        Me.Other.Controls.Add(Me.Button79)
        Me.Other.Controls.Add(Me.Button71)
        Me.Other.Controls.Add(Me.Button78)
        Me.Other.Controls.Add(Me.Button70)
        Me.Other.Controls.Add(Me.Button77)
        Me.Other.Controls.Add(Me.Button76)
        Me.Other.Controls.Add(Me.Button69)
        Me.Other.Controls.Add(Me.Button75)
        Me.Other.Controls.Add(Me.Button61)
        Me.Other.Controls.Add(Me.Button74)
        Me.Other.Controls.Add(Me.Button73)
        Me.Other.Controls.Add(Me.Button68)
        Me.Other.Controls.Add(Me.Button62)
        Me.Other.Controls.Add(Me.Button67)
        Me.Other.Controls.Add(Me.Button63)
        Me.Other.Controls.Add(Me.Button66)
        Me.Other.Controls.Add(Me.Button64)
        Me.Other.Controls.Add(Me.Button65)
        Me.Other.Location = New System.Drawing.Point(4, 22)
        Me.Other.Name = "Other"
        Me.Other.Size = New System.Drawing.Size(553, 248)
        Me.Other.TabIndex = 3
        Me.Other.Text = "生活音效"
        '
        'Button209
        '
        Me.Button209.Location = New System.Drawing.Point(455, 136)
        Me.Button209.Name = "Button209"
        Me.Button209.Size = New System.Drawing.Size(50, 22)
        Me.Button209.TabIndex = 31
        Me.Button209.Text = "常用7"
        Me.Button209.UseVisualStyleBackColor = True
        '
        'Button210
        '
        Me.Button210.Location = New System.Drawing.Point(385, 136)
        Me.Button210.Name = "Button210"
        Me.Button210.Size = New System.Drawing.Size(50, 22)
        Me.Button210.TabIndex = 30
        Me.Button210.Text = "常用6"
        Me.Button210.UseVisualStyleBackColor = True
        '
        'Button211
        '
        Me.Button211.Location = New System.Drawing.Point(315, 136)
        Me.Button211.Name = "Button211"
        Me.Button211.Size = New System.Drawing.Size(50, 22)
        Me.Button211.TabIndex = 29
        Me.Button211.Text = "常用5"
        Me.Button211.UseVisualStyleBackColor = True
        '
        'Button212
        '
        Me.Button212.Location = New System.Drawing.Point(245, 136)
        Me.Button212.Name = "Button212"
        Me.Button212.Size = New System.Drawing.Size(50, 22)
        Me.Button212.TabIndex = 28
        Me.Button212.Text = "常用4"
        Me.Button212.UseVisualStyleBackColor = True
        '
        'Button213
        '
        Me.Button213.Location = New System.Drawing.Point(175, 136)
        Me.Button213.Name = "Button213"
        Me.Button213.Size = New System.Drawing.Size(50, 22)
        Me.Button213.TabIndex = 27
        Me.Button213.Text = "常用3"
        Me.Button213.UseVisualStyleBackColor = True
        '
        'Button214
        '
        Me.Button214.Location = New System.Drawing.Point(105, 136)
        Me.Button214.Name = "Button214"
        Me.Button214.Size = New System.Drawing.Size(50, 22)
        Me.Button214.TabIndex = 26
        Me.Button214.Text = "常用2"
        Me.Button214.UseVisualStyleBackColor = True
        '
        'Button215
        '
        Me.Button215.Location = New System.Drawing.Point(35, 136)
        Me.Button215.Name = "Button215"
        Me.Button215.Size = New System.Drawing.Size(50, 22)
        Me.Button215.TabIndex = 25
        Me.Button215.Text = "常用1"
        Me.Button215.UseVisualStyleBackColor = True
        '
        'Button38
        '
        Me.Button38.Location = New System.Drawing.Point(455, 173)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(82, 29)
        Me.Button38.TabIndex = 4
        Me.Button38.Text = "自定義⑤"
        Me.Button38.UseVisualStyleBackColor = True
        '
        'Button39
        '
        Me.Button39.Location = New System.Drawing.Point(346, 173)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(82, 29)
        Me.Button39.TabIndex = 3
        Me.Button39.Text = "自定義④"
        Me.Button39.UseVisualStyleBackColor = True
        '
        'Button81
        '
        Me.Button81.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button81.Location = New System.Drawing.Point(470, 94)
        Me.Button81.Name = "Button81"
        Me.Button81.Size = New System.Drawing.Size(67, 25)
        Me.Button81.TabIndex = 14
        Me.Button81.Text = "火上澆油"
        Me.Button81.UseVisualStyleBackColor = False
        '
        'Button40
        '
        Me.Button40.Location = New System.Drawing.Point(237, 173)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(82, 29)
        Me.Button40.TabIndex = 2
        Me.Button40.Text = "自定義③"
        Me.Button40.UseVisualStyleBackColor = True
        '
        'Button72
        '
        Me.Button72.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button72.ForeColor = System.Drawing.Color.Black
        Me.Button72.Location = New System.Drawing.Point(245, 94)
        Me.Button72.Name = "Button72"
        Me.Button72.Size = New System.Drawing.Size(69, 25)
        Me.Button72.TabIndex = 12
        Me.Button72.Text = "擲硬幣"
        Me.Button72.UseVisualStyleBackColor = False
        '
        'Button41
        '
        Me.Button41.Location = New System.Drawing.Point(128, 173)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(82, 29)
        Me.Button41.TabIndex = 1
        Me.Button41.Text = "自定義②"
        Me.Button41.UseVisualStyleBackColor = True
        '
        'Button80
        '
        Me.Button80.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button80.Location = New System.Drawing.Point(470, 63)
        Me.Button80.Name = "Button80"
        Me.Button80.Size = New System.Drawing.Size(67, 25)
        Me.Button80.TabIndex = 13
        Me.Button80.Text = "蒼蠅嗡"
        Me.Button80.UseVisualStyleBackColor = False
        '
        'Button42
        '
        Me.Button42.Location = New System.Drawing.Point(19, 173)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(82, 29)
        Me.Button42.TabIndex = 0
        Me.Button42.Text = "自定義①"
        Me.Button42.UseVisualStyleBackColor = True
        '
        'Button79
        '
        Me.Button79.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button79.Location = New System.Drawing.Point(470, 32)
        Me.Button79.Name = "Button79"
        Me.Button79.Size = New System.Drawing.Size(67, 25)
        Me.Button79.TabIndex = 12
        Me.Button79.Text = "菜市場"
        Me.Button79.UseVisualStyleBackColor = False
        '
        'Button71
        '
        Me.Button71.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button71.ForeColor = System.Drawing.Color.Black
        Me.Button71.Location = New System.Drawing.Point(170, 94)
        Me.Button71.Name = "Button71"
        Me.Button71.Size = New System.Drawing.Size(69, 25)
        Me.Button71.TabIndex = 11
        Me.Button71.Text = "開酒瓶"
        Me.Button71.UseVisualStyleBackColor = False
        '
        'Button78
        '
        Me.Button78.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button78.Location = New System.Drawing.Point(409, 94)
        Me.Button78.Name = "Button78"
        Me.Button78.Size = New System.Drawing.Size(54, 25)
        Me.Button78.TabIndex = 11
        Me.Button78.Text = "鄙視"
        Me.Button78.UseVisualStyleBackColor = False
        '
        'Button70
        '
        Me.Button70.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button70.ForeColor = System.Drawing.Color.Black
        Me.Button70.Location = New System.Drawing.Point(95, 94)
        Me.Button70.Name = "Button70"
        Me.Button70.Size = New System.Drawing.Size(69, 25)
        Me.Button70.TabIndex = 10
        Me.Button70.Text = "敲門"
        Me.Button70.UseVisualStyleBackColor = False
        '
        'Button77
        '
        Me.Button77.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button77.Location = New System.Drawing.Point(347, 94)
        Me.Button77.Name = "Button77"
        Me.Button77.Size = New System.Drawing.Size(56, 25)
        Me.Button77.TabIndex = 10
        Me.Button77.Text = "占線"
        Me.Button77.UseVisualStyleBackColor = False
        '
        'Button76
        '
        Me.Button76.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button76.Location = New System.Drawing.Point(409, 63)
        Me.Button76.Name = "Button76"
        Me.Button76.Size = New System.Drawing.Size(54, 25)
        Me.Button76.TabIndex = 9
        Me.Button76.Text = "槍擊"
        Me.Button76.UseVisualStyleBackColor = False
        '
        'Button69
        '
        Me.Button69.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button69.ForeColor = System.Drawing.Color.Black
        Me.Button69.Location = New System.Drawing.Point(20, 94)
        Me.Button69.Name = "Button69"
        Me.Button69.Size = New System.Drawing.Size(69, 25)
        Me.Button69.TabIndex = 9
        Me.Button69.Text = "沖馬桶"
        Me.Button69.UseVisualStyleBackColor = False
        '
        'Button75
        '
        Me.Button75.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button75.Location = New System.Drawing.Point(347, 63)
        Me.Button75.Name = "Button75"
        Me.Button75.Size = New System.Drawing.Size(56, 25)
        Me.Button75.TabIndex = 8
        Me.Button75.Text = "打字"
        Me.Button75.UseVisualStyleBackColor = False
        '
        'Button61
        '
        Me.Button61.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button61.ForeColor = System.Drawing.Color.Black
        Me.Button61.Location = New System.Drawing.Point(20, 32)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(69, 25)
        Me.Button61.TabIndex = 1
        Me.Button61.Text = "碎玻璃"
        Me.Button61.UseVisualStyleBackColor = False
        '
        'Button74
        '
        Me.Button74.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button74.Location = New System.Drawing.Point(409, 32)
        Me.Button74.Name = "Button74"
        Me.Button74.Size = New System.Drawing.Size(54, 25)
        Me.Button74.TabIndex = 7
        Me.Button74.Text = "哈欠"
        Me.Button74.UseVisualStyleBackColor = False
        '
        'Button73
        '
        Me.Button73.BackColor = System.Drawing.Color.Red
        Me.Button73.ForeColor = System.Drawing.Color.White
        Me.Button73.Location = New System.Drawing.Point(347, 32)
        Me.Button73.Name = "Button73"
        Me.Button73.Size = New System.Drawing.Size(56, 25)
        Me.Button73.TabIndex = 6
        Me.Button73.Text = "咳嗽"
        Me.Button73.UseVisualStyleBackColor = False
        '
        'Button68
        '
        Me.Button68.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button68.ForeColor = System.Drawing.Color.Black
        Me.Button68.Location = New System.Drawing.Point(245, 63)
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(69, 25)
        Me.Button68.TabIndex = 8
        Me.Button68.Text = "倒開水"
        Me.Button68.UseVisualStyleBackColor = False
        '
        'Button62
        '
        Me.Button62.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button62.ForeColor = System.Drawing.Color.Black
        Me.Button62.Location = New System.Drawing.Point(95, 32)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(69, 25)
        Me.Button62.TabIndex = 2
        Me.Button62.Text = "打雷"
        Me.Button62.UseVisualStyleBackColor = False
        '
        'Button67
        '
        Me.Button67.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button67.ForeColor = System.Drawing.Color.Black
        Me.Button67.Location = New System.Drawing.Point(170, 63)
        Me.Button67.Name = "Button67"
        Me.Button67.Size = New System.Drawing.Size(69, 25)
        Me.Button67.TabIndex = 7
        Me.Button67.Text = "打電話"
        Me.Button67.UseVisualStyleBackColor = False
        '
        'Button63
        '
        Me.Button63.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button63.ForeColor = System.Drawing.Color.Black
        Me.Button63.Location = New System.Drawing.Point(170, 32)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(69, 25)
        Me.Button63.TabIndex = 3
        Me.Button63.Text = "大雨"
        Me.Button63.UseVisualStyleBackColor = False
        '
        'Button66
        '
        Me.Button66.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button66.ForeColor = System.Drawing.Color.Black
        Me.Button66.Location = New System.Drawing.Point(95, 63)
        Me.Button66.Name = "Button66"
        Me.Button66.Size = New System.Drawing.Size(69, 25)
        Me.Button66.TabIndex = 6
        Me.Button66.Text = "火災疏散"
        Me.Button66.UseVisualStyleBackColor = False
        '
        'Button64
        '
        Me.Button64.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button64.ForeColor = System.Drawing.Color.Black
        Me.Button64.Location = New System.Drawing.Point(245, 32)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(69, 25)
        Me.Button64.TabIndex = 4
        Me.Button64.Text = "撥號"
        Me.Button64.UseVisualStyleBackColor = False
        '
        'Button65
        '
        Me.Button65.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button65.ForeColor = System.Drawing.Color.Black
        Me.Button65.Location = New System.Drawing.Point(20, 63)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(69, 25)
        Me.Button65.TabIndex = 5
        Me.Button65.Text = "狗叫"
        Me.Button65.UseVisualStyleBackColor = False
        '
        'Dance
        '
        Me.Dance.BackgroundImage = CType(resources.GetObject("Dance.BackgroundImage"), System.Drawing.Image)
        Me.Dance.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Dance.Controls.Add(Me.Button109)
        Me.Dance.Controls.Add(Me.Button110)
        Me.Dance.Controls.Add(Me.Button111)
        Me.Dance.Controls.Add(Me.Button112)
        Me.Dance.Controls.Add(Me.Button113)
        Me.Dance.Controls.Add(Me.Button114)
        Me.Dance.Controls.Add(Me.Button103)
        Me.Dance.Controls.Add(Me.Button104)
        Me.Dance.Controls.Add(Me.Button105)
        Me.Dance.Controls.Add(Me.Button106)
        Me.Dance.Controls.Add(Me.Button107)
        Me.Dance.Controls.Add(Me.Button108)
        Me.Dance.Controls.Add(Me.Button97)
        Me.Dance.Controls.Add(Me.Button98)
        Me.Dance.Controls.Add(Me.Button99)
        Me.Dance.Controls.Add(Me.Button100)
        Me.Dance.Controls.Add(Me.Button101)
        Me.Dance.Controls.Add(Me.Button102)
        Me.Dance.Controls.Add(Me.Button96)
        Me.Dance.Controls.Add(Me.Button95)
        Me.Dance.Controls.Add(Me.Button94)
        Me.Dance.Controls.Add(Me.Button93)
        Me.Dance.Controls.Add(Me.Button92)
        Me.Dance.Controls.Add(Me.Button91)
        Me.Dance.Location = New System.Drawing.Point(4, 22)
        Me.Dance.Name = "Dance"
        Me.Dance.Size = New System.Drawing.Size(553, 248)
        Me.Dance.TabIndex = 4
        Me.Dance.Text = "舞曲音效"
        Me.Dance.UseVisualStyleBackColor = True
        '
        'Button109
        '
        Me.Button109.Location = New System.Drawing.Point(458, 152)
        Me.Button109.Name = "Button109"
        Me.Button109.Size = New System.Drawing.Size(82, 27)
        Me.Button109.TabIndex = 23
        Me.Button109.Text = "犯罪高手"
        Me.Button109.UseVisualStyleBackColor = True
        '
        'Button110
        '
        Me.Button110.Location = New System.Drawing.Point(370, 152)
        Me.Button110.Name = "Button110"
        Me.Button110.Size = New System.Drawing.Size(82, 27)
        Me.Button110.TabIndex = 22
        Me.Button110.Text = "This Is It"
        Me.Button110.UseVisualStyleBackColor = True
        '
        'Button111
        '
        Me.Button111.Location = New System.Drawing.Point(282, 152)
        Me.Button111.Name = "Button111"
        Me.Button111.Size = New System.Drawing.Size(82, 27)
        Me.Button111.TabIndex = 21
        Me.Button111.Text = "Ben"
        Me.Button111.UseVisualStyleBackColor = True
        '
        'Button112
        '
        Me.Button112.Location = New System.Drawing.Point(194, 152)
        Me.Button112.Name = "Button112"
        Me.Button112.Size = New System.Drawing.Size(82, 27)
        Me.Button112.TabIndex = 20
        Me.Button112.Text = "國外舞曲②"
        Me.Button112.UseVisualStyleBackColor = True
        '
        'Button113
        '
        Me.Button113.Location = New System.Drawing.Point(106, 152)
        Me.Button113.Name = "Button113"
        Me.Button113.Size = New System.Drawing.Size(82, 27)
        Me.Button113.TabIndex = 19
        Me.Button113.Text = "國外舞曲①"
        Me.Button113.UseVisualStyleBackColor = True
        '
        'Button114
        '
        Me.Button114.Location = New System.Drawing.Point(18, 152)
        Me.Button114.Name = "Button114"
        Me.Button114.Size = New System.Drawing.Size(82, 27)
        Me.Button114.TabIndex = 18
        Me.Button114.Text = "兔子舞"
        Me.Button114.UseVisualStyleBackColor = True
        '
        'Button103
        '
        Me.Button103.Location = New System.Drawing.Point(458, 104)
        Me.Button103.Name = "Button103"
        Me.Button103.Size = New System.Drawing.Size(82, 27)
        Me.Button103.TabIndex = 17
        Me.Button103.Text = "藍色多瑙河"
        Me.Button103.UseVisualStyleBackColor = True
        '
        'Button104
        '
        Me.Button104.Location = New System.Drawing.Point(370, 104)
        Me.Button104.Name = "Button104"
        Me.Button104.Size = New System.Drawing.Size(82, 27)
        Me.Button104.TabIndex = 16
        Me.Button104.Text = "喜相逢舞曲"
        Me.Button104.UseVisualStyleBackColor = True
        '
        'Button105
        '
        Me.Button105.Location = New System.Drawing.Point(282, 104)
        Me.Button105.Name = "Button105"
        Me.Button105.Size = New System.Drawing.Size(82, 27)
        Me.Button105.TabIndex = 15
        Me.Button105.Text = "笛曲悠揚"
        Me.Button105.UseVisualStyleBackColor = True
        '
        'Button106
        '
        Me.Button106.Location = New System.Drawing.Point(194, 104)
        Me.Button106.Name = "Button106"
        Me.Button106.Size = New System.Drawing.Size(82, 27)
        Me.Button106.TabIndex = 14
        Me.Button106.Text = "龍之舞"
        Me.Button106.UseVisualStyleBackColor = True
        '
        'Button107
        '
        Me.Button107.Location = New System.Drawing.Point(106, 104)
        Me.Button107.Name = "Button107"
        Me.Button107.Size = New System.Drawing.Size(82, 27)
        Me.Button107.TabIndex = 13
        Me.Button107.Text = "傳統風味"
        Me.Button107.UseVisualStyleBackColor = True
        '
        'Button108
        '
        Me.Button108.Location = New System.Drawing.Point(18, 104)
        Me.Button108.Name = "Button108"
        Me.Button108.Size = New System.Drawing.Size(82, 27)
        Me.Button108.TabIndex = 12
        Me.Button108.Text = "異國風情"
        Me.Button108.UseVisualStyleBackColor = True
        '
        'Button97
        '
        Me.Button97.Location = New System.Drawing.Point(458, 57)
        Me.Button97.Name = "Button97"
        Me.Button97.Size = New System.Drawing.Size(82, 27)
        Me.Button97.TabIndex = 11
        Me.Button97.Text = "鼓點"
        Me.Button97.UseVisualStyleBackColor = True
        '
        'Button98
        '
        Me.Button98.Location = New System.Drawing.Point(370, 57)
        Me.Button98.Name = "Button98"
        Me.Button98.Size = New System.Drawing.Size(82, 27)
        Me.Button98.TabIndex = 10
        Me.Button98.Text = "爵士舞"
        Me.Button98.UseVisualStyleBackColor = True
        '
        'Button99
        '
        Me.Button99.Location = New System.Drawing.Point(282, 57)
        Me.Button99.Name = "Button99"
        Me.Button99.Size = New System.Drawing.Size(82, 27)
        Me.Button99.TabIndex = 9
        Me.Button99.Text = "踢踏舞"
        Me.Button99.UseVisualStyleBackColor = True
        '
        'Button100
        '
        Me.Button100.Location = New System.Drawing.Point(194, 57)
        Me.Button100.Name = "Button100"
        Me.Button100.Size = New System.Drawing.Size(82, 27)
        Me.Button100.TabIndex = 8
        Me.Button100.Text = "索愛廣告"
        Me.Button100.UseVisualStyleBackColor = True
        '
        'Button101
        '
        Me.Button101.Location = New System.Drawing.Point(106, 57)
        Me.Button101.Name = "Button101"
        Me.Button101.Size = New System.Drawing.Size(82, 27)
        Me.Button101.TabIndex = 7
        Me.Button101.Text = "五殺團滅"
        Me.Button101.UseVisualStyleBackColor = True
        '
        'Button102
        '
        Me.Button102.Location = New System.Drawing.Point(18, 57)
        Me.Button102.Name = "Button102"
        Me.Button102.Size = New System.Drawing.Size(82, 27)
        Me.Button102.TabIndex = 6
        Me.Button102.Text = "卡通音效"
        Me.Button102.UseVisualStyleBackColor = True
        '
        'Button96
        '
        Me.Button96.Location = New System.Drawing.Point(458, 13)
        Me.Button96.Name = "Button96"
        Me.Button96.Size = New System.Drawing.Size(82, 27)
        Me.Button96.TabIndex = 5
        Me.Button96.Text = "世界末日"
        Me.Button96.UseVisualStyleBackColor = True
        '
        'Button95
        '
        Me.Button95.Location = New System.Drawing.Point(370, 13)
        Me.Button95.Name = "Button95"
        Me.Button95.Size = New System.Drawing.Size(82, 27)
        Me.Button95.TabIndex = 4
        Me.Button95.Text = "望春風"
        Me.Button95.UseVisualStyleBackColor = True
        '
        'Button94
        '
        Me.Button94.Location = New System.Drawing.Point(282, 13)
        Me.Button94.Name = "Button94"
        Me.Button94.Size = New System.Drawing.Size(82, 27)
        Me.Button94.TabIndex = 3
        Me.Button94.Text = "夏日時光"
        Me.Button94.UseVisualStyleBackColor = True
        '
        'Button93
        '
        Me.Button93.Location = New System.Drawing.Point(194, 13)
        Me.Button93.Name = "Button93"
        Me.Button93.Size = New System.Drawing.Size(82, 27)
        Me.Button93.TabIndex = 2
        Me.Button93.Text = "熱舞"
        Me.Button93.UseVisualStyleBackColor = True
        '
        'Button92
        '
        Me.Button92.Location = New System.Drawing.Point(106, 13)
        Me.Button92.Name = "Button92"
        Me.Button92.Size = New System.Drawing.Size(82, 27)
        Me.Button92.TabIndex = 1
        Me.Button92.Text = "雨的旋律"
        Me.Button92.UseVisualStyleBackColor = True
        '
        'Button91
        '
        Me.Button91.Location = New System.Drawing.Point(18, 13)
        Me.Button91.Name = "Button91"
        Me.Button91.Size = New System.Drawing.Size(82, 27)
        Me.Button91.TabIndex = 0
        Me.Button91.Text = "搖籃曲"
        Me.Button91.UseVisualStyleBackColor = True
        '
        'People
        '
        Me.People.BackgroundImage = CType(resources.GetObject("People.BackgroundImage"), System.Drawing.Image)
        Me.People.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.People.Controls.Add(Me.Button115)
        Me.People.Controls.Add(Me.Button116)
        Me.People.Controls.Add(Me.Button117)
        Me.People.Controls.Add(Me.Button118)
        Me.People.Controls.Add(Me.Button119)
        Me.People.Controls.Add(Me.Button120)
        Me.People.Controls.Add(Me.Button121)
        Me.People.Controls.Add(Me.Button122)
        Me.People.Controls.Add(Me.Button123)
        Me.People.Controls.Add(Me.Button124)
        Me.People.Controls.Add(Me.Button125)
        Me.People.Controls.Add(Me.Button126)
        Me.People.Controls.Add(Me.Button127)
        Me.People.Controls.Add(Me.Button128)
        Me.People.Controls.Add(Me.Button129)
        Me.People.Controls.Add(Me.Button130)
        Me.People.Controls.Add(Me.Button131)
        Me.People.Controls.Add(Me.Button132)
        Me.People.Controls.Add(Me.Button133)
        Me.People.Controls.Add(Me.Button134)
        Me.People.Controls.Add(Me.Button135)
        Me.People.Controls.Add(Me.Button136)
        Me.People.Controls.Add(Me.Button137)
        Me.People.Controls.Add(Me.Button138)
        Me.People.Location = New System.Drawing.Point(4, 22)
        Me.People.Name = "People"
        Me.People.Size = New System.Drawing.Size(553, 248)
        Me.People.TabIndex = 5
        Me.People.Text = "人物音效"
        Me.People.UseVisualStyleBackColor = True
        '
        'Button115
        '
        Me.Button115.Location = New System.Drawing.Point(455, 178)
        Me.Button115.Name = "Button115"
        Me.Button115.Size = New System.Drawing.Size(82, 27)
        Me.Button115.TabIndex = 47
        Me.Button115.Text = "小孩吵"
        Me.Button115.UseVisualStyleBackColor = True
        '
        'Button116
        '
        Me.Button116.Location = New System.Drawing.Point(367, 178)
        Me.Button116.Name = "Button116"
        Me.Button116.Size = New System.Drawing.Size(82, 27)
        Me.Button116.TabIndex = 46
        Me.Button116.Text = "觀眾笑"
        Me.Button116.UseVisualStyleBackColor = True
        '
        'Button117
        '
        Me.Button117.Location = New System.Drawing.Point(279, 178)
        Me.Button117.Name = "Button117"
        Me.Button117.Size = New System.Drawing.Size(82, 27)
        Me.Button117.TabIndex = 45
        Me.Button117.Text = "啜泣"
        Me.Button117.UseVisualStyleBackColor = True
        '
        'Button118
        '
        Me.Button118.Location = New System.Drawing.Point(191, 178)
        Me.Button118.Name = "Button118"
        Me.Button118.Size = New System.Drawing.Size(82, 27)
        Me.Button118.TabIndex = 44
        Me.Button118.Text = "漱口"
        Me.Button118.UseVisualStyleBackColor = True
        '
        'Button119
        '
        Me.Button119.Location = New System.Drawing.Point(103, 178)
        Me.Button119.Name = "Button119"
        Me.Button119.Size = New System.Drawing.Size(82, 27)
        Me.Button119.TabIndex = 43
        Me.Button119.Text = "男人哼哼"
        Me.Button119.UseVisualStyleBackColor = True
        '
        'Button120
        '
        Me.Button120.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button120.Location = New System.Drawing.Point(15, 178)
        Me.Button120.Name = "Button120"
        Me.Button120.Size = New System.Drawing.Size(82, 27)
        Me.Button120.TabIndex = 42
        Me.Button120.Text = "德瑪西亞"
        Me.Button120.UseVisualStyleBackColor = True
        '
        'Button121
        '
        Me.Button121.Location = New System.Drawing.Point(455, 130)
        Me.Button121.Name = "Button121"
        Me.Button121.Size = New System.Drawing.Size(82, 27)
        Me.Button121.TabIndex = 41
        Me.Button121.Text = "圈圈詛咒你"
        Me.Button121.UseVisualStyleBackColor = True
        '
        'Button122
        '
        Me.Button122.Location = New System.Drawing.Point(367, 130)
        Me.Button122.Name = "Button122"
        Me.Button122.Size = New System.Drawing.Size(82, 27)
        Me.Button122.TabIndex = 40
        Me.Button122.Text = "吃食物聲"
        Me.Button122.UseVisualStyleBackColor = True
        '
        'Button123
        '
        Me.Button123.Location = New System.Drawing.Point(279, 130)
        Me.Button123.Name = "Button123"
        Me.Button123.Size = New System.Drawing.Size(82, 27)
        Me.Button123.TabIndex = 39
        Me.Button123.Text = "天地拳王"
        Me.Button123.UseVisualStyleBackColor = True
        '
        'Button124
        '
        Me.Button124.Location = New System.Drawing.Point(191, 130)
        Me.Button124.Name = "Button124"
        Me.Button124.Size = New System.Drawing.Size(82, 27)
        Me.Button124.TabIndex = 38
        Me.Button124.Text = "勝利狂笑"
        Me.Button124.UseVisualStyleBackColor = True
        '
        'Button125
        '
        Me.Button125.Location = New System.Drawing.Point(103, 130)
        Me.Button125.Name = "Button125"
        Me.Button125.Size = New System.Drawing.Size(82, 27)
        Me.Button125.TabIndex = 37
        Me.Button125.Text = "雷光拳"
        Me.Button125.UseVisualStyleBackColor = True
        '
        'Button126
        '
        Me.Button126.Location = New System.Drawing.Point(15, 130)
        Me.Button126.Name = "Button126"
        Me.Button126.Size = New System.Drawing.Size(82, 27)
        Me.Button126.TabIndex = 36
        Me.Button126.Text = "回答說ok"
        Me.Button126.UseVisualStyleBackColor = True
        '
        'Button127
        '
        Me.Button127.Location = New System.Drawing.Point(455, 83)
        Me.Button127.Name = "Button127"
        Me.Button127.Size = New System.Drawing.Size(82, 27)
        Me.Button127.TabIndex = 35
        Me.Button127.Text = "Hey,Come On"
        Me.Button127.UseVisualStyleBackColor = True
        '
        'Button128
        '
        Me.Button128.Location = New System.Drawing.Point(367, 83)
        Me.Button128.Name = "Button128"
        Me.Button128.Size = New System.Drawing.Size(82, 27)
        Me.Button128.TabIndex = 34
        Me.Button128.Text = "掙扎"
        Me.Button128.UseVisualStyleBackColor = True
        '
        'Button129
        '
        Me.Button129.Location = New System.Drawing.Point(279, 83)
        Me.Button129.Name = "Button129"
        Me.Button129.Size = New System.Drawing.Size(82, 27)
        Me.Button129.TabIndex = 33
        Me.Button129.Text = "小孩聲"
        Me.Button129.UseVisualStyleBackColor = True
        '
        'Button130
        '
        Me.Button130.Location = New System.Drawing.Point(191, 83)
        Me.Button130.Name = "Button130"
        Me.Button130.Size = New System.Drawing.Size(82, 27)
        Me.Button130.TabIndex = 32
        Me.Button130.Text = "小孩笑"
        Me.Button130.UseVisualStyleBackColor = True
        '
        'Button131
        '
        Me.Button131.Location = New System.Drawing.Point(103, 83)
        Me.Button131.Name = "Button131"
        Me.Button131.Size = New System.Drawing.Size(82, 27)
        Me.Button131.TabIndex = 31
        Me.Button131.Text = "Ready Go！"
        Me.Button131.UseVisualStyleBackColor = True
        '
        'Button132
        '
        Me.Button132.Location = New System.Drawing.Point(15, 83)
        Me.Button132.Name = "Button132"
        Me.Button132.Size = New System.Drawing.Size(82, 27)
        Me.Button132.TabIndex = 30
        Me.Button132.Text = "耳語"
        Me.Button132.UseVisualStyleBackColor = True
        '
        'Button133
        '
        Me.Button133.Location = New System.Drawing.Point(455, 39)
        Me.Button133.Name = "Button133"
        Me.Button133.Size = New System.Drawing.Size(82, 27)
        Me.Button133.TabIndex = 29
        Me.Button133.Text = "外星人奸笑"
        Me.Button133.UseVisualStyleBackColor = True
        '
        'Button134
        '
        Me.Button134.Location = New System.Drawing.Point(367, 39)
        Me.Button134.Name = "Button134"
        Me.Button134.Size = New System.Drawing.Size(82, 27)
        Me.Button134.TabIndex = 28
        Me.Button134.Text = "外星人說話"
        Me.Button134.UseVisualStyleBackColor = True
        '
        'Button135
        '
        Me.Button135.Location = New System.Drawing.Point(279, 39)
        Me.Button135.Name = "Button135"
        Me.Button135.Size = New System.Drawing.Size(82, 27)
        Me.Button135.TabIndex = 27
        Me.Button135.Text = "外星人笑聲"
        Me.Button135.UseVisualStyleBackColor = True
        '
        'Button136
        '
        Me.Button136.Location = New System.Drawing.Point(191, 39)
        Me.Button136.Name = "Button136"
        Me.Button136.Size = New System.Drawing.Size(82, 27)
        Me.Button136.TabIndex = 26
        Me.Button136.Text = "怪獸"
        Me.Button136.UseVisualStyleBackColor = True
        '
        'Button137
        '
        Me.Button137.Location = New System.Drawing.Point(103, 39)
        Me.Button137.Name = "Button137"
        Me.Button137.Size = New System.Drawing.Size(82, 27)
        Me.Button137.TabIndex = 25
        Me.Button137.Text = "寶寶打噴嚏"
        Me.Button137.UseVisualStyleBackColor = True
        '
        'Button138
        '
        Me.Button138.Location = New System.Drawing.Point(15, 39)
        Me.Button138.Name = "Button138"
        Me.Button138.Size = New System.Drawing.Size(82, 27)
        Me.Button138.TabIndex = 24
        Me.Button138.Text = "打嘴巴"
        Me.Button138.UseVisualStyleBackColor = True
        '
        'RockAndRoll
        '
        Me.RockAndRoll.BackgroundImage = CType(resources.GetObject("RockAndRoll.BackgroundImage"), System.Drawing.Image)
        Me.RockAndRoll.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RockAndRoll.Controls.Add(Me.Button157)
        Me.RockAndRoll.Controls.Add(Me.Button158)
        Me.RockAndRoll.Controls.Add(Me.Button159)
        Me.RockAndRoll.Controls.Add(Me.Button160)
        Me.RockAndRoll.Controls.Add(Me.Button161)
        Me.RockAndRoll.Controls.Add(Me.Button162)
        Me.RockAndRoll.Controls.Add(Me.Button151)
        Me.RockAndRoll.Controls.Add(Me.Button152)
        Me.RockAndRoll.Controls.Add(Me.Button153)
        Me.RockAndRoll.Controls.Add(Me.Button154)
        Me.RockAndRoll.Controls.Add(Me.Button155)
        Me.RockAndRoll.Controls.Add(Me.Button156)
        Me.RockAndRoll.Controls.Add(Me.Button145)
        Me.RockAndRoll.Controls.Add(Me.Button146)
        Me.RockAndRoll.Controls.Add(Me.Button147)
        Me.RockAndRoll.Controls.Add(Me.Button148)
        Me.RockAndRoll.Controls.Add(Me.Button149)
        Me.RockAndRoll.Controls.Add(Me.Button150)
        Me.RockAndRoll.Controls.Add(Me.Button139)
        Me.RockAndRoll.Controls.Add(Me.Button140)
        Me.RockAndRoll.Controls.Add(Me.Button141)
        Me.RockAndRoll.Controls.Add(Me.Button142)
        Me.RockAndRoll.Controls.Add(Me.Button143)
        Me.RockAndRoll.Controls.Add(Me.Button144)
        Me.RockAndRoll.Location = New System.Drawing.Point(4, 22)
        Me.RockAndRoll.Name = "RockAndRoll"
        Me.RockAndRoll.Size = New System.Drawing.Size(553, 248)
        Me.RockAndRoll.TabIndex = 6
        Me.RockAndRoll.Text = "搖滾音效"
        Me.RockAndRoll.UseVisualStyleBackColor = True
        '
        'Button157
        '
        Me.Button157.Location = New System.Drawing.Point(455, 180)
        Me.Button157.Name = "Button157"
        Me.Button157.Size = New System.Drawing.Size(82, 27)
        Me.Button157.TabIndex = 47
        Me.Button157.Text = "影視博覽"
        Me.Button157.UseVisualStyleBackColor = True
        '
        'Button158
        '
        Me.Button158.Location = New System.Drawing.Point(367, 180)
        Me.Button158.Name = "Button158"
        Me.Button158.Size = New System.Drawing.Size(82, 27)
        Me.Button158.TabIndex = 46
        Me.Button158.Text = "春節序曲"
        Me.Button158.UseVisualStyleBackColor = True
        '
        'Button159
        '
        Me.Button159.Location = New System.Drawing.Point(279, 180)
        Me.Button159.Name = "Button159"
        Me.Button159.Size = New System.Drawing.Size(82, 27)
        Me.Button159.TabIndex = 45
        Me.Button159.Text = "金像獎音樂"
        Me.Button159.UseVisualStyleBackColor = True
        '
        'Button160
        '
        Me.Button160.Location = New System.Drawing.Point(191, 180)
        Me.Button160.Name = "Button160"
        Me.Button160.Size = New System.Drawing.Size(82, 27)
        Me.Button160.TabIndex = 44
        Me.Button160.Text = "變形金剛"
        Me.Button160.UseVisualStyleBackColor = True
        '
        'Button161
        '
        Me.Button161.Location = New System.Drawing.Point(103, 180)
        Me.Button161.Name = "Button161"
        Me.Button161.Size = New System.Drawing.Size(82, 27)
        Me.Button161.TabIndex = 43
        Me.Button161.Text = "LEAD音效"
        Me.Button161.UseVisualStyleBackColor = True
        '
        'Button162
        '
        Me.Button162.Location = New System.Drawing.Point(15, 180)
        Me.Button162.Name = "Button162"
        Me.Button162.Size = New System.Drawing.Size(82, 27)
        Me.Button162.TabIndex = 42
        Me.Button162.Text = "电音吉他"
        Me.Button162.UseVisualStyleBackColor = True
        '
        'Button151
        '
        Me.Button151.Location = New System.Drawing.Point(455, 130)
        Me.Button151.Name = "Button151"
        Me.Button151.Size = New System.Drawing.Size(82, 27)
        Me.Button151.TabIndex = 41
        Me.Button151.Text = "吉他音效3"
        Me.Button151.UseVisualStyleBackColor = True
        '
        'Button152
        '
        Me.Button152.Location = New System.Drawing.Point(367, 130)
        Me.Button152.Name = "Button152"
        Me.Button152.Size = New System.Drawing.Size(82, 27)
        Me.Button152.TabIndex = 40
        Me.Button152.Text = "吉他音效2"
        Me.Button152.UseVisualStyleBackColor = True
        '
        'Button153
        '
        Me.Button153.Location = New System.Drawing.Point(279, 130)
        Me.Button153.Name = "Button153"
        Me.Button153.Size = New System.Drawing.Size(82, 27)
        Me.Button153.TabIndex = 39
        Me.Button153.Text = "吉他音效1"
        Me.Button153.UseVisualStyleBackColor = True
        '
        'Button154
        '
        Me.Button154.Location = New System.Drawing.Point(191, 130)
        Me.Button154.Name = "Button154"
        Me.Button154.Size = New System.Drawing.Size(82, 27)
        Me.Button154.TabIndex = 38
        Me.Button154.Text = "賭神出場"
        Me.Button154.UseVisualStyleBackColor = True
        '
        'Button155
        '
        Me.Button155.Location = New System.Drawing.Point(103, 130)
        Me.Button155.Name = "Button155"
        Me.Button155.Size = New System.Drawing.Size(82, 27)
        Me.Button155.TabIndex = 37
        Me.Button155.Text = "佩恩出場"
        Me.Button155.UseVisualStyleBackColor = True
        '
        'Button156
        '
        Me.Button156.Location = New System.Drawing.Point(15, 130)
        Me.Button156.Name = "Button156"
        Me.Button156.Size = New System.Drawing.Size(82, 27)
        Me.Button156.TabIndex = 36
        Me.Button156.Text = "火影音效"
        Me.Button156.UseVisualStyleBackColor = True
        '
        'Button145
        '
        Me.Button145.Location = New System.Drawing.Point(455, 83)
        Me.Button145.Name = "Button145"
        Me.Button145.Size = New System.Drawing.Size(82, 27)
        Me.Button145.TabIndex = 35
        Me.Button145.Text = "空間效果"
        Me.Button145.UseVisualStyleBackColor = True
        '
        'Button146
        '
        Me.Button146.Location = New System.Drawing.Point(367, 83)
        Me.Button146.Name = "Button146"
        Me.Button146.Size = New System.Drawing.Size(82, 27)
        Me.Button146.TabIndex = 34
        Me.Button146.Text = "藍調音樂"
        Me.Button146.UseVisualStyleBackColor = True
        '
        'Button147
        '
        Me.Button147.Location = New System.Drawing.Point(279, 83)
        Me.Button147.Name = "Button147"
        Me.Button147.Size = New System.Drawing.Size(82, 27)
        Me.Button147.TabIndex = 33
        Me.Button147.Text = "搖滾前奏"
        Me.Button147.UseVisualStyleBackColor = True
        '
        'Button148
        '
        Me.Button148.Location = New System.Drawing.Point(191, 83)
        Me.Button148.Name = "Button148"
        Me.Button148.Size = New System.Drawing.Size(82, 27)
        Me.Button148.TabIndex = 32
        Me.Button148.Text = "樂克林巴琴"
        Me.Button148.UseVisualStyleBackColor = True
        '
        'Button149
        '
        Me.Button149.Location = New System.Drawing.Point(103, 83)
        Me.Button149.Name = "Button149"
        Me.Button149.Size = New System.Drawing.Size(82, 27)
        Me.Button149.TabIndex = 31
        Me.Button149.Text = "熱舞狂舞"
        Me.Button149.UseVisualStyleBackColor = True
        '
        'Button150
        '
        Me.Button150.Location = New System.Drawing.Point(15, 83)
        Me.Button150.Name = "Button150"
        Me.Button150.Size = New System.Drawing.Size(82, 27)
        Me.Button150.TabIndex = 30
        Me.Button150.Text = "吉他進行曲"
        Me.Button150.UseVisualStyleBackColor = True
        '
        'Button139
        '
        Me.Button139.Location = New System.Drawing.Point(455, 38)
        Me.Button139.Name = "Button139"
        Me.Button139.Size = New System.Drawing.Size(82, 27)
        Me.Button139.TabIndex = 29
        Me.Button139.Text = "動感靈魂"
        Me.Button139.UseVisualStyleBackColor = True
        '
        'Button140
        '
        Me.Button140.Location = New System.Drawing.Point(367, 38)
        Me.Button140.Name = "Button140"
        Me.Button140.Size = New System.Drawing.Size(82, 27)
        Me.Button140.TabIndex = 28
        Me.Button140.Text = "趣味跳躍"
        Me.Button140.UseVisualStyleBackColor = True
        '
        'Button141
        '
        Me.Button141.Location = New System.Drawing.Point(279, 38)
        Me.Button141.Name = "Button141"
        Me.Button141.Size = New System.Drawing.Size(82, 27)
        Me.Button141.TabIndex = 27
        Me.Button141.Text = "架子鼓"
        Me.Button141.UseVisualStyleBackColor = True
        '
        'Button142
        '
        Me.Button142.Location = New System.Drawing.Point(191, 38)
        Me.Button142.Name = "Button142"
        Me.Button142.Size = New System.Drawing.Size(82, 27)
        Me.Button142.TabIndex = 26
        Me.Button142.Text = "鍵盤樂器"
        Me.Button142.UseVisualStyleBackColor = True
        '
        'Button143
        '
        Me.Button143.Location = New System.Drawing.Point(103, 38)
        Me.Button143.Name = "Button143"
        Me.Button143.Size = New System.Drawing.Size(82, 27)
        Me.Button143.TabIndex = 25
        Me.Button143.Text = "搖滾樂頭"
        Me.Button143.UseVisualStyleBackColor = True
        '
        'Button144
        '
        Me.Button144.Location = New System.Drawing.Point(15, 38)
        Me.Button144.Name = "Button144"
        Me.Button144.Size = New System.Drawing.Size(82, 27)
        Me.Button144.TabIndex = 24
        Me.Button144.Text = "江南Style"
        Me.Button144.UseVisualStyleBackColor = True
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TabPage1.Controls.Add(Me.Button189)
        Me.TabPage1.Controls.Add(Me.Button190)
        Me.TabPage1.Controls.Add(Me.Button191)
        Me.TabPage1.Controls.Add(Me.Button192)
        Me.TabPage1.Controls.Add(Me.Button193)
        Me.TabPage1.Controls.Add(Me.Button194)
        Me.TabPage1.Controls.Add(Me.Button183)
        Me.TabPage1.Controls.Add(Me.Button184)
        Me.TabPage1.Controls.Add(Me.Button185)
        Me.TabPage1.Controls.Add(Me.Button186)
        Me.TabPage1.Controls.Add(Me.Button187)
        Me.TabPage1.Controls.Add(Me.Button188)
        Me.TabPage1.Controls.Add(Me.Button177)
        Me.TabPage1.Controls.Add(Me.Button178)
        Me.TabPage1.Controls.Add(Me.Button179)
        Me.TabPage1.Controls.Add(Me.Button180)
        Me.TabPage1.Controls.Add(Me.Button181)
        Me.TabPage1.Controls.Add(Me.Button182)
        Me.TabPage1.Controls.Add(Me.Button176)
        Me.TabPage1.Controls.Add(Me.Button175)
        Me.TabPage1.Controls.Add(Me.Button174)
        Me.TabPage1.Controls.Add(Me.Button173)
        Me.TabPage1.Controls.Add(Me.SelfDefine1)
        Me.TabPage1.Controls.Add(Me.Button172)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(553, 248)
        Me.TabPage1.TabIndex = 7
        Me.TabPage1.Text = "自定義"
        '
        'Button189
        '
        Me.Button189.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button189.Location = New System.Drawing.Point(454, 183)
        Me.Button189.Name = "Button189"
        Me.Button189.Size = New System.Drawing.Size(82, 30)
        Me.Button189.TabIndex = 24
        Me.Button189.Text = "自定義24"
        Me.Button189.UseVisualStyleBackColor = False
        '
        'Button190
        '
        Me.Button190.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button190.Location = New System.Drawing.Point(366, 183)
        Me.Button190.Name = "Button190"
        Me.Button190.Size = New System.Drawing.Size(82, 30)
        Me.Button190.TabIndex = 23
        Me.Button190.Text = "自定義23"
        Me.Button190.UseVisualStyleBackColor = False
        '
        'Button191
        '
        Me.Button191.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button191.Location = New System.Drawing.Point(278, 183)
        Me.Button191.Name = "Button191"
        Me.Button191.Size = New System.Drawing.Size(82, 30)
        Me.Button191.TabIndex = 22
        Me.Button191.Text = "自定義22"
        Me.Button191.UseVisualStyleBackColor = False
        '
        'Button192
        '
        Me.Button192.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button192.Location = New System.Drawing.Point(190, 183)
        Me.Button192.Name = "Button192"
        Me.Button192.Size = New System.Drawing.Size(82, 30)
        Me.Button192.TabIndex = 21
        Me.Button192.Text = "自定義21"
        Me.Button192.UseVisualStyleBackColor = False
        '
        'Button193
        '
        Me.Button193.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button193.Location = New System.Drawing.Point(102, 183)
        Me.Button193.Name = "Button193"
        Me.Button193.Size = New System.Drawing.Size(82, 30)
        Me.Button193.TabIndex = 20
        Me.Button193.Text = "自定義20"
        Me.Button193.UseVisualStyleBackColor = False
        '
        'Button194
        '
        Me.Button194.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button194.Location = New System.Drawing.Point(14, 183)
        Me.Button194.Name = "Button194"
        Me.Button194.Size = New System.Drawing.Size(82, 30)
        Me.Button194.TabIndex = 19
        Me.Button194.Text = "自定義19"
        Me.Button194.UseVisualStyleBackColor = False
        '
        'Button183
        '
        Me.Button183.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button183.Location = New System.Drawing.Point(454, 135)
        Me.Button183.Name = "Button183"
        Me.Button183.Size = New System.Drawing.Size(82, 30)
        Me.Button183.TabIndex = 18
        Me.Button183.Text = "自定義18"
        Me.Button183.UseVisualStyleBackColor = False
        '
        'Button184
        '
        Me.Button184.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button184.Location = New System.Drawing.Point(366, 135)
        Me.Button184.Name = "Button184"
        Me.Button184.Size = New System.Drawing.Size(82, 30)
        Me.Button184.TabIndex = 17
        Me.Button184.Text = "自定義17"
        Me.Button184.UseVisualStyleBackColor = False
        '
        'Button185
        '
        Me.Button185.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button185.Location = New System.Drawing.Point(278, 135)
        Me.Button185.Name = "Button185"
        Me.Button185.Size = New System.Drawing.Size(82, 30)
        Me.Button185.TabIndex = 16
        Me.Button185.Text = "自定義16"
        Me.Button185.UseVisualStyleBackColor = False
        '
        'Button186
        '
        Me.Button186.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button186.Location = New System.Drawing.Point(190, 135)
        Me.Button186.Name = "Button186"
        Me.Button186.Size = New System.Drawing.Size(82, 30)
        Me.Button186.TabIndex = 15
        Me.Button186.Text = "自定義15"
        Me.Button186.UseVisualStyleBackColor = False
        '
        'Button187
        '
        Me.Button187.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button187.Location = New System.Drawing.Point(102, 135)
        Me.Button187.Name = "Button187"
        Me.Button187.Size = New System.Drawing.Size(82, 30)
        Me.Button187.TabIndex = 14
        Me.Button187.Text = "自定義14"
        Me.Button187.UseVisualStyleBackColor = False
        '
        'Button188
        '
        Me.Button188.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button188.Location = New System.Drawing.Point(14, 135)
        Me.Button188.Name = "Button188"
        Me.Button188.Size = New System.Drawing.Size(82, 30)
        Me.Button188.TabIndex = 13
        Me.Button188.Text = "自定義13"
        Me.Button188.UseVisualStyleBackColor = False
        '
        'Button177
        '
        Me.Button177.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button177.Location = New System.Drawing.Point(454, 87)
        Me.Button177.Name = "Button177"
        Me.Button177.Size = New System.Drawing.Size(82, 30)
        Me.Button177.TabIndex = 12
        Me.Button177.Text = "自定義12"
        Me.Button177.UseVisualStyleBackColor = False
        '
        'Button178
        '
        Me.Button178.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button178.Location = New System.Drawing.Point(366, 87)
        Me.Button178.Name = "Button178"
        Me.Button178.Size = New System.Drawing.Size(82, 30)
        Me.Button178.TabIndex = 11
        Me.Button178.Text = "自定義11"
        Me.Button178.UseVisualStyleBackColor = False
        '
        'Button179
        '
        Me.Button179.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button179.Location = New System.Drawing.Point(278, 87)
        Me.Button179.Name = "Button179"
        Me.Button179.Size = New System.Drawing.Size(82, 30)
        Me.Button179.TabIndex = 10
        Me.Button179.Text = "自定義10"
        Me.Button179.UseVisualStyleBackColor = False
        '
        'Button180
        '
        Me.Button180.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button180.Location = New System.Drawing.Point(190, 87)
        Me.Button180.Name = "Button180"
        Me.Button180.Size = New System.Drawing.Size(82, 30)
        Me.Button180.TabIndex = 9
        Me.Button180.Text = "自定義9"
        Me.Button180.UseVisualStyleBackColor = False
        '
        'Button181
        '
        Me.Button181.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button181.Location = New System.Drawing.Point(102, 87)
        Me.Button181.Name = "Button181"
        Me.Button181.Size = New System.Drawing.Size(82, 30)
        Me.Button181.TabIndex = 8
        Me.Button181.Text = "自定義8"
        Me.Button181.UseVisualStyleBackColor = False
        '
        'Button182
        '
        Me.Button182.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button182.Location = New System.Drawing.Point(14, 87)
        Me.Button182.Name = "Button182"
        Me.Button182.Size = New System.Drawing.Size(82, 30)
        Me.Button182.TabIndex = 7
        Me.Button182.Text = "自定義7"
        Me.Button182.UseVisualStyleBackColor = False
        '
        'Button176
        '
        Me.Button176.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button176.Location = New System.Drawing.Point(454, 39)
        Me.Button176.Name = "Button176"
        Me.Button176.Size = New System.Drawing.Size(82, 30)
        Me.Button176.TabIndex = 6
        Me.Button176.Text = "自定義6"
        Me.Button176.UseVisualStyleBackColor = False
        '
        'Button175
        '
        Me.Button175.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button175.Location = New System.Drawing.Point(366, 39)
        Me.Button175.Name = "Button175"
        Me.Button175.Size = New System.Drawing.Size(82, 30)
        Me.Button175.TabIndex = 5
        Me.Button175.Text = "自定義5"
        Me.Button175.UseVisualStyleBackColor = False
        '
        'Button174
        '
        Me.Button174.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button174.Location = New System.Drawing.Point(278, 39)
        Me.Button174.Name = "Button174"
        Me.Button174.Size = New System.Drawing.Size(82, 30)
        Me.Button174.TabIndex = 4
        Me.Button174.Text = "自定義4"
        Me.Button174.UseVisualStyleBackColor = False
        '
        'Button173
        '
        Me.Button173.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button173.Location = New System.Drawing.Point(190, 39)
        Me.Button173.Name = "Button173"
        Me.Button173.Size = New System.Drawing.Size(82, 30)
        Me.Button173.TabIndex = 3
        Me.Button173.Text = "自定義3"
        Me.Button173.UseVisualStyleBackColor = False
        '
        'SelfDefine1
        '
        Me.SelfDefine1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SelfDefine1.Location = New System.Drawing.Point(102, 39)
        Me.SelfDefine1.Name = "SelfDefine1"
        Me.SelfDefine1.Size = New System.Drawing.Size(82, 30)
        Me.SelfDefine1.TabIndex = 2
        Me.SelfDefine1.Text = "自定義2"
        Me.SelfDefine1.UseVisualStyleBackColor = False
        '
        'Button172
        '
        Me.Button172.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button172.Location = New System.Drawing.Point(14, 39)
        Me.Button172.Name = "Button172"
        Me.Button172.Size = New System.Drawing.Size(82, 30)
        Me.Button172.TabIndex = 1
        Me.Button172.Text = "自定義1"
        Me.Button172.UseVisualStyleBackColor = False
        '
        'Note
        '
        Me.Note.BackgroundImage = CType(resources.GetObject("Note.BackgroundImage"), System.Drawing.Image)
        Me.Note.Controls.Add(Me.Label9)
        Me.Note.Location = New System.Drawing.Point(4, 22)
        Me.Note.Name = "Note"
        Me.Note.Size = New System.Drawing.Size(553, 248)
        Me.Note.TabIndex = 8
        Me.Note.Text = "說明"
        Me.Note.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label9.Location = New System.Drawing.Point(17, 57)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(518, 85)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "自定義設置說明：滑鼠左鍵單擊自定義的按鈕，如果播放聲音，表示此按鈕已經被自定義音響效果。如想修改對應的影響效果文件，請在按鈕上單擊滑鼠右鍵，選定音樂文件即可。"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.IsLink = True
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(100, 17)
        Me.ToolStripStatusLabel1.Text = "www.soundhelper.example"
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(130, 17)
        Me.ToolStripStatusLabel3.Text = "聯繫電話 0900000000"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(10, 291)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 12)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "音量"
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(289, 291)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(68, 28)
        Me.Button13.TabIndex = 10
        Me.Button13.Text = "停止播放"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'OpenFile1
        '
        Me.OpenFile1.FileName = "OpenFileDialog1"
        '
        'TrackBar1
        '
        Me.TrackBar1.Location = New System.Drawing.Point(36, 288)
        Me.TrackBar1.Maximum = 200
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(256, 45)
        Me.TrackBar1.TabIndex = 9
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(372, 282)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(184, 50)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 11
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(12, 339)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(543, 52)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 12
        Me.PictureBox2.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(561, 402)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.TrackBar1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "網路音效補件v1"
        Me.TabControl1.ResumeLayout(False)
        Me.Fun.ResumeLayout(False)
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Transport.ResumeLayout(False)
        Me.Host.ResumeLayout(False)
        Me.Other.ResumeLayout(False)
        Me.Dance.ResumeLayout(False)
        Me.People.ResumeLayout(False)
        Me.RockAndRoll.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.Note.ResumeLayout(False)
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Button60 As System.Windows.Forms.Button
    Friend WithEvents Button59 As System.Windows.Forms.Button
    Friend WithEvents Button58 As System.Windows.Forms.Button
    Friend WithEvents Button57 As System.Windows.Forms.Button
    Friend WithEvents Button56 As System.Windows.Forms.Button
    Friend WithEvents Button55 As System.Windows.Forms.Button
    Friend WithEvents Button54 As System.Windows.Forms.Button
    Friend WithEvents Button53 As System.Windows.Forms.Button
    Friend WithEvents Button52 As System.Windows.Forms.Button
    Friend WithEvents Button51 As System.Windows.Forms.Button
    Friend WithEvents Button50 As System.Windows.Forms.Button
    Friend WithEvents Button49 As System.Windows.Forms.Button
    Friend WithEvents Button48 As System.Windows.Forms.Button
    Friend WithEvents Button47 As System.Windows.Forms.Button
    Friend WithEvents Button46 As System.Windows.Forms.Button
    Friend WithEvents Button45 As System.Windows.Forms.Button
    Friend WithEvents Button44 As System.Windows.Forms.Button
    Friend WithEvents Button43 As System.Windows.Forms.Button
    Friend WithEvents Button202 As System.Windows.Forms.Button
    Friend WithEvents Button203 As System.Windows.Forms.Button
    Friend WithEvents Button204 As System.Windows.Forms.Button
    Friend WithEvents Button205 As System.Windows.Forms.Button
    Friend WithEvents Button206 As System.Windows.Forms.Button
    Friend WithEvents Button207 As System.Windows.Forms.Button
    Friend WithEvents Button208 As System.Windows.Forms.Button
    Friend WithEvents Button201 As System.Windows.Forms.Button
    Friend WithEvents Button200 As System.Windows.Forms.Button
    Friend WithEvents Button199 As System.Windows.Forms.Button
    Friend WithEvents Button198 As System.Windows.Forms.Button
    Friend WithEvents Button197 As System.Windows.Forms.Button
    Friend WithEvents Button196 As System.Windows.Forms.Button
    Friend WithEvents Button195 As System.Windows.Forms.Button
    Friend WithEvents Button209 As System.Windows.Forms.Button
    Friend WithEvents Button210 As System.Windows.Forms.Button
    Friend WithEvents Button211 As System.Windows.Forms.Button
    Friend WithEvents Button212 As System.Windows.Forms.Button
    Friend WithEvents Button213 As System.Windows.Forms.Button
    Friend WithEvents Button214 As System.Windows.Forms.Button
    Friend WithEvents Button215 As System.Windows.Forms.Button
    Friend WithEvents Button110 As System.Windows.Forms.Button
    Friend WithEvents Button111 As System.Windows.Forms.Button
    Friend WithEvents Button112 As System.Windows.Forms.Button
    Friend WithEvents Button113 As System.Windows.Forms.Button
    Friend WithEvents Button114 As System.Windows.Forms.Button
    Friend WithEvents Button103 As System.Windows.Forms.Button
    Friend WithEvents Button104 As System.Windows.Forms.Button
    Friend WithEvents Button105 As System.Windows.Forms.Button
    Friend WithEvents Button106 As System.Windows.Forms.Button
    Friend WithEvents Button107 As System.Windows.Forms.Button
    Friend WithEvents Button108 As System.Windows.Forms.Button
    Friend WithEvents Button97 As System.Windows.Forms.Button
    Friend WithEvents Button98 As System.Windows.Forms.Button
    Friend WithEvents Button99 As System.Windows.Forms.Button
    Friend WithEvents Button100 As System.Windows.Forms.Button
    Friend WithEvents Button101 As System.Windows.Forms.Button
    Friend WithEvents Button102 As System.Windows.Forms.Button
    Friend WithEvents Button96 As System.Windows.Forms.Button
    Friend WithEvents Button95 As System.Windows.Forms.Button
    Friend WithEvents Button94 As System.Windows.Forms.Button
    Friend WithEvents Button93 As System.Windows.Forms.Button
    Friend WithEvents Button92 As System.Windows.Forms.Button
    Friend WithEvents Button91 As System.Windows.Forms.Button
    Friend WithEvents People As System.Windows.Forms.TabPage
    Friend WithEvents Button115 As System.Windows.Forms.Button
    Friend WithEvents Button116 As System.Windows.Forms.Button
    Friend WithEvents Button117 As System.Windows.Forms.Button
    Friend WithEvents Button118 As System.Windows.Forms.Button
    Friend WithEvents Button119 As System.Windows.Forms.Button
    Friend WithEvents Button120 As System.Windows.Forms.Button
    Friend WithEvents Button121 As System.Windows.Forms.Button
    Friend WithEvents Button122 As System.Windows.Forms.Button
    Friend WithEvents Button123 As System.Windows.Forms.Button
    Friend WithEvents Button124 As System.Windows.Forms.Button
    Friend WithEvents Button125 As System.Windows.Forms.Button
    Friend WithEvents Button126 As System.Windows.Forms.Button
    Friend WithEvents Button127 As System.Windows.Forms.Button
    Friend WithEvents Button128 As System.Windows.Forms.Button
    Friend WithEvents Button129 As System.Windows.Forms.Button
    Friend WithEvents Button130 As System.Windows.Forms.Button
    Friend WithEvents Button131 As System.Windows.Forms.Button
    Friend WithEvents Button132 As System.Windows.Forms.Button
    Friend WithEvents Button133 As System.Windows.Forms.Button
    Friend WithEvents Button134 As System.Windows.Forms.Button
    Friend WithEvents Button135 As System.Windows.Forms.Button
    Friend WithEvents Button136 As System.Windows.Forms.Button
    Friend WithEvents Button137 As System.Windows.Forms.Button
    Friend WithEvents Button138 As System.Windows.Forms.Button
    Friend WithEvents RockAndRoll As System.Windows.Forms.TabPage
    Friend WithEvents Button157 As System.Windows.Forms.Button
    Friend WithEvents Button158 As System.Windows.Forms.Button
    Friend WithEvents Button159 As System.Windows.Forms.Button
    Friend WithEvents Button160 As System.Windows.Forms.Button
    Friend WithEvents Button161 As System.Windows.Forms.Button
    Friend WithEvents Button176 As System.Windows.Forms.Button
    Friend WithEvents Button175 As System.Windows.Forms.Button
    Friend WithEvents Button174 As System.Windows.Forms.Button
    Friend WithEvents Button173 As System.Windows.Forms.Button
    Friend WithEvents SelfDefine1 As System.Windows.Forms.Button
    Friend WithEvents Button172 As System.Windows.Forms.Button
    Friend WithEvents Note As System.Windows.Forms.TabPage
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
End Class
