Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripSplitButton2 = New System.Windows.Forms.ToolStripSplitButton()
        Me.更新の新裝備ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripSplitButton1 = New System.Windows.Forms.ToolStripSplitButton()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ToolStrip4 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.ToolStrip4.SuspendLayout()
        Me.SuspendLayout()
        'Button1
        Me.Button1.Location = New System.Drawing.Point(5, 17)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(41, 34)
        Me.Button1.TabIndex = 37
        Me.Button1.Text = "花"
        Me.Button1.UseVisualStyleBackColor = True
        'TextBox1
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(-2, -1)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox1.Size = New System.Drawing.Size(526, 382)
        Me.TextBox1.TabIndex = 55
        Me.TextBox1.Text = " "
        Me.TextBox1.WordWrap = False
        'GroupBox1
        Me.GroupBox1.Controls.Add(Me.Button10)
        Me.GroupBox1.Controls.Add(Me.ToolStrip2)
        Me.GroupBox1.Controls.Add(Me.Button6)
        Me.GroupBox1.Controls.Add(Me.Button19)
        Me.GroupBox1.Controls.Add(Me.Button32)
        Me.GroupBox1.Controls.Add(Me.Button31)
        Me.GroupBox1.Controls.Add(Me.Button28)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Button16)
        Me.GroupBox1.Controls.Add(Me.Button8)
        Me.GroupBox1.Controls.Add(Me.Button25)
        Me.GroupBox1.Controls.Add(Me.Button24)
        Me.GroupBox1.Controls.Add(Me.Button23)
        Me.GroupBox1.Controls.Add(Me.Button21)
        Me.GroupBox1.Controls.Add(Me.Button20)
        Me.GroupBox1.Controls.Add(Me.Button18)
        Me.GroupBox1.Controls.Add(Me.Button17)
        Me.GroupBox1.Controls.Add(Me.Button15)
        Me.GroupBox1.Controls.Add(Me.Button14)
        Me.GroupBox1.Controls.Add(Me.Button13)
        Me.GroupBox1.Controls.Add(Me.Button12)
        Me.GroupBox1.Controls.Add(Me.Button11)
        Me.GroupBox1.Controls.Add(Me.Button9)
        Me.GroupBox1.Controls.Add(Me.Button7)
        Me.GroupBox1.Controls.Add(Me.Button5)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 28)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(191, 297)
        Me.GroupBox1.TabIndex = 77
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "基本物屬"
        'Button10
        Me.Button10.Location = New System.Drawing.Point(97, 257)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(41, 34)
        Me.Button10.TabIndex = 116
        Me.Button10.Text = "鉛"
        Me.Button10.UseVisualStyleBackColor = True
        'ToolStrip2
        Me.ToolStrip2.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSplitButton2})
        Me.ToolStrip2.Location = New System.Drawing.Point(153, 266)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip2.Size = New System.Drawing.Size(66, 25)
        Me.ToolStrip2.TabIndex = 117
        Me.ToolStrip2.Text = "ToolStrip2"
        'ToolStripSplitButton2
        Me.ToolStripSplitButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripSplitButton2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.更新の新裝備ToolStripMenuItem, Me.ToolStripMenuItem5, Me.ToolStripMenuItem6})
        Me.ToolStripSplitButton2.Image = CType(resources.GetObject("ToolStripSplitButton2.Image"), System.Drawing.Image)
        Me.ToolStripSplitButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSplitButton2.Name = "ToolStripSplitButton2"
        Me.ToolStripSplitButton2.Size = New System.Drawing.Size(32, 22)
        Me.ToolStripSplitButton2.Text = "其他資訊"
        '更新の新裝備ToolStripMenuItem
        Me.更新の新裝備ToolStripMenuItem.Name = "更新の新裝備ToolStripMenuItem"
        Me.更新の新裝備ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.更新の新裝備ToolStripMenuItem.Text = "更新の新裝備"
        'ToolStripMenuItem5
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem5.Text = "版本更新列表"
        'ToolStripMenuItem6
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem6.Text = "關於程式"
        'Button6
        Me.Button6.Location = New System.Drawing.Point(6, 57)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(41, 34)
        Me.Button6.TabIndex = 115
        Me.Button6.Text = "皮"
        Me.Button6.UseVisualStyleBackColor = True
        'Button19
        Me.Button19.Location = New System.Drawing.Point(144, 97)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(41, 34)
        Me.Button19.TabIndex = 107
        Me.Button19.Text = "寶石"
        Me.Button19.UseVisualStyleBackColor = True
        'Button32
        Me.Button32.Location = New System.Drawing.Point(144, 177)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(41, 34)
        Me.Button32.TabIndex = 106
        Me.Button32.Text = "獸骨"
        Me.Button32.UseVisualStyleBackColor = True
        'Button31
        Me.Button31.Location = New System.Drawing.Point(97, 219)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(41, 34)
        Me.Button31.TabIndex = 105
        Me.Button31.Text = "銅"
        Me.Button31.UseVisualStyleBackColor = True
        'Button28
        Me.Button28.Location = New System.Drawing.Point(50, 217)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(41, 34)
        Me.Button28.TabIndex = 103
        Me.Button28.Text = "鋼"
        Me.Button28.UseVisualStyleBackColor = True
        'Button16
        Me.Button16.Location = New System.Drawing.Point(144, 137)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(41, 34)
        Me.Button16.TabIndex = 91
        Me.Button16.Text = "銀"
        Me.Button16.UseVisualStyleBackColor = True
        'Button8
        Me.Button8.Location = New System.Drawing.Point(6, 137)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(41, 34)
        Me.Button8.TabIndex = 83
        Me.Button8.Text = "玉"
        Me.Button8.UseVisualStyleBackColor = True
        'Button25
        Me.Button25.Location = New System.Drawing.Point(50, 177)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(41, 34)
        Me.Button25.TabIndex = 98
        Me.Button25.Text = "鋁"
        Me.Button25.UseVisualStyleBackColor = True
        'Button24
        Me.Button24.Location = New System.Drawing.Point(6, 177)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(41, 34)
        Me.Button24.TabIndex = 97
        Me.Button24.Text = "白銀"
        Me.Button24.UseVisualStyleBackColor = True
        'Button23
        Me.Button23.Location = New System.Drawing.Point(50, 137)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(41, 34)
        Me.Button23.TabIndex = 96
        Me.Button23.Text = "尼龍"
        Me.Button23.UseVisualStyleBackColor = True
        'Button21
        Me.Button21.Location = New System.Drawing.Point(97, 177)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(41, 34)
        Me.Button21.TabIndex = 95
        Me.Button21.Text = "錫"
        Me.Button21.UseVisualStyleBackColor = True
        'Button20
        Me.Button20.Location = New System.Drawing.Point(97, 137)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(41, 34)
        Me.Button20.TabIndex = 94
        Me.Button20.Text = "金"
        Me.Button20.UseVisualStyleBackColor = True
        'Button18
        Me.Button18.Location = New System.Drawing.Point(5, 257)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(41, 34)
        Me.Button18.TabIndex = 93
        Me.Button18.Text = "鈦"
        Me.Button18.UseVisualStyleBackColor = True
        'Button17
        Me.Button17.Location = New System.Drawing.Point(6, 217)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(41, 34)
        Me.Button17.TabIndex = 92
        Me.Button17.Text = "岩石"
        Me.Button17.UseVisualStyleBackColor = True
        'Button15
        Me.Button15.Location = New System.Drawing.Point(144, 219)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(41, 34)
        Me.Button15.TabIndex = 90
        Me.Button15.Text = "鐵"
        Me.Button15.UseVisualStyleBackColor = True
        'Button14
        Me.Button14.Location = New System.Drawing.Point(97, 57)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(41, 34)
        Me.Button14.TabIndex = 89
        Me.Button14.Text = "木"
        Me.Button14.UseVisualStyleBackColor = True
        'Button13
        Me.Button13.Location = New System.Drawing.Point(97, 97)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(41, 34)
        Me.Button13.TabIndex = 88
        Me.Button13.Text = "鑽石"
        Me.Button13.UseVisualStyleBackColor = True
        'Button12
        Me.Button12.Location = New System.Drawing.Point(50, 97)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(41, 34)
        Me.Button12.TabIndex = 87
        Me.Button12.Text = "雪晶"
        Me.Button12.UseVisualStyleBackColor = True
        'Button11
        Me.Button11.Location = New System.Drawing.Point(6, 97)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(41, 34)
        Me.Button11.TabIndex = 86
        Me.Button11.Text = "水晶"
        Me.Button11.UseVisualStyleBackColor = True
        'Button9
        Me.Button9.Location = New System.Drawing.Point(144, 57)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(41, 34)
        Me.Button9.TabIndex = 84
        Me.Button9.Text = "魔晶"
        Me.Button9.UseVisualStyleBackColor = True
        'Button7
        Me.Button7.Location = New System.Drawing.Point(50, 57)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(41, 34)
        Me.Button7.TabIndex = 82
        Me.Button7.Text = "毛"
        Me.Button7.UseVisualStyleBackColor = True
        'Button5
        Me.Button5.Location = New System.Drawing.Point(50, 257)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(41, 34)
        Me.Button5.TabIndex = 80
        Me.Button5.Text = "赤鐵"
        Me.Button5.UseVisualStyleBackColor = True
        'Button4
        Me.Button4.Location = New System.Drawing.Point(144, 17)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(41, 34)
        Me.Button4.TabIndex = 79
        Me.Button4.Text = "羽"
        Me.Button4.UseVisualStyleBackColor = True
        'Button3
        Me.Button3.Location = New System.Drawing.Point(50, 17)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(41, 34)
        Me.Button3.TabIndex = 78
        Me.Button3.Text = "草"
        Me.Button3.UseVisualStyleBackColor = True
        'Button2
        Me.Button2.Location = New System.Drawing.Point(97, 17)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(41, 34)
        Me.Button2.TabIndex = 77
        Me.Button2.Text = "葉"
        Me.Button2.UseVisualStyleBackColor = True
        'Button27
        Me.Button27.Location = New System.Drawing.Point(116, 17)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(50, 38)
        Me.Button27.TabIndex = 111
        Me.Button27.Text = "職  業  套  裝"
        Me.Button27.UseVisualStyleBackColor = True
        'Button22
        Me.Button22.Location = New System.Drawing.Point(6, 17)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(49, 38)
        Me.Button22.TabIndex = 109
        Me.Button22.Text = "  副 本 "
        Me.Button22.UseVisualStyleBackColor = True
        'Button30
        Me.Button30.Location = New System.Drawing.Point(61, 61)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(50, 38)
        Me.Button30.TabIndex = 113
        Me.Button30.Text = "  臂 環 "
        Me.Button30.UseVisualStyleBackColor = True
        'Button29
        Me.Button29.Location = New System.Drawing.Point(6, 61)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(51, 38)
        Me.Button29.TabIndex = 112
        Me.Button29.Text = "屬  性  套  裝"
        Me.Button29.UseVisualStyleBackColor = True
        'Button26
        Me.Button26.Location = New System.Drawing.Point(61, 17)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(49, 38)
        Me.Button26.TabIndex = 110
        Me.Button26.Text = "活  動   點  裝"
        Me.Button26.UseVisualStyleBackColor = True
        'TextBox2
        Me.TextBox2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(-2, -1)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox2.Size = New System.Drawing.Size(526, 368)
        Me.TextBox2.TabIndex = 115
        Me.TextBox2.WordWrap = False
        'ToolStrip1
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSplitButton1})
        Me.ToolStrip1.Location = New System.Drawing.Point(639, 3)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip1.Size = New System.Drawing.Size(72, 25)
        Me.ToolStrip1.TabIndex = 116
        Me.ToolStrip1.Text = "ToolStrip1"
        'ToolStripSplitButton1
        Me.ToolStripSplitButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripSplitButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem7, Me.ToolStripMenuItem9, Me.ToolStripMenuItem3})
        Me.ToolStripSplitButton1.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ToolStripSplitButton1.Image = CType(resources.GetObject("ToolStripSplitButton1.Image"), System.Drawing.Image)
        Me.ToolStripSplitButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSplitButton1.Name = "ToolStripSplitButton1"
        Me.ToolStripSplitButton1.Size = New System.Drawing.Size(69, 22)
        Me.ToolStripSplitButton1.Text = "字體大小"
        Me.ToolStripSplitButton1.ToolTipText = "默認 10"
        'ToolStripMenuItem7
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem7.Text = "12"
        'ToolStripMenuItem9
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem9.Text = "14"
        'ToolStripMenuItem3
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem3.Text = "16"
        'TabControl1
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(206, 34)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(537, 396)
        Me.TabControl1.TabIndex = 119
        Me.TabControl1.Visible = False
        'TabPage1
        Me.TabPage1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage1.Controls.Add(Me.TextBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 23)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(529, 369)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "  精簡"
        Me.TabPage1.UseVisualStyleBackColor = True
        'TabPage2
        Me.TabPage2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage2.Controls.Add(Me.TextBox2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 23)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(529, 369)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "  詳細"
        Me.TabPage2.UseVisualStyleBackColor = True
        'TextBox4
        Me.TextBox4.AutoCompleteCustomSource.AddRange(New String() {"翔羽法杖", "赤鉛鐵槌", "藍鉛耳環", "炫黃護腕", "赤紅之環", "黃昏輕鎧", "赤鐵法冠", "獸骨赤鐵劍", "圓刃赤鐵劍", "宙血戰靴", "藍晶法杖", "赤鐵槌", "赤鐵海賊帽", "紫紅頭盔", "三刃赤鐵劍", "赤色長靴", "波瀾鐵劍", "赤鐵鎧甲", "赤紅長柄斧", "赤鐵三叉戟", "波浪赤鐵劍", "金曦護手", "紅王輕甲", "羅馬戰盔", "紅鋼片鎧", "赤魔火脛", "藍松鎧甲", "紫金槍", "赤紅刺腕", "赤焰大刀", "赤焰鐮刀", "旭日護額", "旋火劍", "戰魂之槍", "烈紅戰戟", "狂龍雙刃", "晴焰關刀", "火羽魔劍", "冰龍之爪", "獨角獸之刃", "冰牙之爪", "蒙面盔甲", "死寂鐮刀", "艾爾獸骨刀", "狂暴之爪", "貓爪鞋", "弒神鐮刀", "寒冰雙龍刃", "魔影鐮刀", "泥濘之靴", "湛藍耳環", "玄岩重錘", "碧藍耳環", "白石法冠", "聖法之戒", "藍月之鎧", "鬼石斬破劍", "黑曜之鎧", "暗影之爪", "白銀翼靴", "輕皮白銀靴", "聖獸魔杖", "欲望魔杖", "白銀護手", "白銀之盔", "秘銀護腕", "耀眼鎧甲", "白銀鋼腕", "炫橘鎧甲", "雄鹿耳環", "黑鑽耳環", "焰紅項鍊", "藍鑽法冠", "邪鬼戒指", "賢者之戒", "藍鑽鷹護額", "黑戒", "靈網護腕", "紫仙旗袍", "晚宴禮服", "黑凜旗袍", "黑奇岩靴", "和平之力", "紫光劍", "魔導娃娃", "幻影者", "幽火", "魔茲手套", "聖潔法杖", "慾望暗影", "御幣", "弒神陰陽服", "水玉項鍊", "白靈戒指", "紅玉耳環", "紅玉項鍊", "紅火戒指", "翡翠項鍊", "黑晶耳環", "聖珠鱗杖", "黑妖戒指", "冰月魔杖", "菁翠額鏈", "聖法項鍊", "翠刺法杖", "炙鷹法杖", "幻雪法杖", "水晶刀", "水晶護手", "黃石戒指", "青魅戒指", "黑蛇耳環", "誘惑項鍊", "邪靈項鍊", "反射項鍊", "水晶鎧甲", "弒神方天戟", "淚之杖", "綠珀項鍊", "浪滔之杖", "幸福御幣", "藍晶項鍊", "雪晶頭盔", "極地之爪", "闇羽頭盔", "魔紋護腕", "翠鷹護額", "聖潔十字項鍊", "蒼狂雙龍刀", "血珠錫杖", "綠寶法杖", "藍天法杖", "紅鱗法杖", "紫光法杖", "天球法杖", "白銀法杖", "紅月錫杖", "金鬱魔杖", "血珠翼杖", "飛鳥之杖", "冰刺法杖", "玄者之杖", "聖光法杖", "耀月法杖", "月光法杖", "白寂魔杖", "青雲頭盔", "白鐵短臂", "翠綠護腕", "闇綠長靴", "黃霞頭盔", "荒日護腕", "烈紅護手", "炙鷹護額", "鍛天護腕", "暗珠護腕", "闇魔法杖", "冰龍之杖", "黑龍木屐", "紅木法杖", "摯金靴", "翡翠木屐", "俏皮木屐", "彎月關刀", "冷極槍", "方天化戟", "冰藍關刀", "戰神方天戟", "馭魂木屐", "鬼神方天戟", "焰紅戒指", "飛龍羽杖", "紫金香之杖", "光織羽杖", "玉雷魔杖", "冰雪額冠", "天翼法杖", "蒼鷹法杖", "白銀之星", "災禍之星", "黃金法杖", "銀鷹之杖", "白鈴腳環", "惡魔法杖", "精靈法杖", "白銀之斧", "銀貓頭飾", "銀翼法杖", "雲翼聖杖", "藍鷹法杖", "天翔羽杖", "嵐銀額鏈", "和平象徵", "寶珠額鏈", "星羽法杖", "銀玉耳環", "皓月聖杖", "火神法杖", "藍帶履鞋", "魔皮帽", "黃霞絨服", "黃昏皮靴", "紫魅頭巾", "蔚藍手套", "隱者蒙面裝", "暗羽功夫裝", "灰濛之靴", "紫魔戰服", "影白手套", "金龍旗袍", "藍虹武鬥服", "藍天牛仔靴", "寂靜之服", "幻銀皮靴", "熱血頭帶", "荊棘蒙面裝", "截語蒙面裝", "聖潔法袍", "忍者裝", "伊賀忍者服", "甲賀忍者服", "風魔忍者服", "隱忍服", "服部忍者服", "輕靈忍道服", "岩飛蒙面裝", "紫星法帽", "蒼綠皮靴", "炫綠長筒靴", "黑魔戰服", "惡魔法袍", "綠魔戰服", "紅魔戰服", "翠綠長筒靴", "蔚藍長筒靴", "天藍皮靴", "爵影禮服", "強守戰甲", "黃昏角盔", "藍翼十字槍", "戮靈巨劍", "長柄斧", "灰鋼護手", "神力權杖", "水瓶額冠", "榮耀之冠", "精銳戰甲", "惡天使魔杖", "大天使權杖", "法王冠", "草鋼護手", "蒼海重靴", "尊王法杖", "蒼紫", "天守王冠", "黑羽之杖", "紅月", "尊王之冠", "蒼海戰甲", "龍鬚盔", "混沌護手", "藍鋼刺腕", "死神鐮刀", "赤龍盔", "寒雪盔", "紫鱗護額", "戰王重靴", "霸者之劍", "戰王鎧甲", "十字槍", "雪靈額盔", "藍月雙刃", "焰藍鎧甲", "翠月雙刃", "皇龍雙龍刀", "精銳闊刃槍", "新月刀", "獸骨鐵劍", "藍晶頭盔", "鐵法冠", "獸骨長槍", "彎月鋼鐵刀", "鐵槌", "水晶頭盔", "密銀甲", "精銳獸骨長槍", "阿拉伯彎刀", "步兵頭盔", "騎士頭盔", "獸人戟", "海賊彎刃刀", "遊俠頭盔", "精銳獸人戟", "太初武士刀", "獸人戰戟", "蒼月之刀", "三刃鐵劍", "鋼鐵護手", "獸人王戟", "碧藍頭盔", "天空戰靴", "三叉鐵戟", "鎖子甲", "波浪鐵劍", "制式羅馬盔", "紅鷹護手", "重裝甲", "淺藍戰斧", "武士鎧甲", "西洋劍", "巨刃劍", "血珠護腕", "闇月關刀", "白金皮甲", "冰雪巨劍", "蔚藍皮甲", "防禦勳章", "紅鷹皮甲", "攻擊勳章", "全身鎧甲", "榮譽勳章", "精神勳章", "神聖勳章", "狂者之怒", "蒼龍護腕", "斬龍刀", "褐羽帽", "風魔疾速裝", "奇異鳥羽鞋", "盜賊手套", "翔羽靴", "疾速短靴", "炫羽靴", "灰濛筒靴", "紫光翔靴", "雪晶長筒靴", "冰雪手套", "大魔導鞋", "幻茲手套", "韋馱靴", "疾襲功夫裝", "聖法皮靴", "幻紫臂章", "幻紫皮靴", "闇影之法", "幻橘禮服", "炫綠皮靴", "翠語絲服", "極地霸者", "水絲裝", "大葉頭巾", "天翔靴", "清澈絲袍", "深海草鞋", "輕靈護腕", "森靈魔靴", "青草頭巾", "俠盜草鞋", "水絲靈袍", "武鬥服", "青翼服", "天青絨服", "暗紅繩鞋", "藍魔戰服", "紫炎手套", "飛揚手套", "綠麻厚靴", "綠林長靴", "綠刃刺腕", "奔馳長筒靴", "青龍戰袍", "魔影手套", "黃霧頭巾", "網革護腕", "樹鬚法袍", "草履", "紅兜法袍", "水藍皮靴", "黑緞法袍", "藍靈靴", "水絲旗袍", "午宴禮服", "靈草法帽", "藍絲手套", "紳士帽", "女僕頭飾", "綠靈靴", "黃昏筒靴", "法絲護腕", "紅皮刺靴", "法王袍", "飛羽服", "深夜禮服", "水仙繩鞋", "水羽絨服", "天空武鬥服", "熱血臂章", "長紫靴", "青藍手套", "水珀長筒靴", "聖潔桂冠", "藍龍戰袍", "烈焰法袍", "幻靈法袍", "赤炎筒靴", "武者鬥服", "陰陽師之服", "金龍大刀", "黃金頭盔", "黃金權杖", "天草王冠", "金曜武兜", "日升之冠", "金質海賊帽", "巨力金斧", "金臂護手", "完美頭巾", "金質脛鎧", "金戰刺腕", "昆侖護手", "黃昏戰戟", "置金蒙面裝", "金絲厚靴", "未來戰靴", "黃魔戰服", "武士金兜", "螺旋劍", "未來鎧甲", "黃金雙刃斧", "黃金羅馬盔", "紫金戰甲", "武鬥輕甲", "黃金戰槍", "金刃劍", "黃金巨劍", "蒼綠護腕", "海賊帽", "三刃銅劍", "青銅海賊帽", "青銅皮靴", "三刃青銅劍", "荒野鎧甲", "搏鬥頭盔", "強化三叉戟", "青銅長靴", "青銅三叉戟", "波浪銅劍", "青銅長柄斧", "羅馬銅盔", "雲煙護手", "波浪青銅劍", "壁雪護手", "青銅鎧甲", "昏黃金兜", "翡翠重鞋", "斷空關刀", "翡翠戰甲", "藍晶護腕", "黃銅獸甲", "天鵝頭盔", "青銅長劍", "鳳凰頭盔", "青鳥頭盔", "襲擊銅盔", "大空戰腕", "藍光戰腕", "闇影戰甲", "暗暝鎧甲", "銀狼鬥服", "賢者法帽", "穿心革腕", "魔法手套", "巫師手套", "禮服", "晨曦禮服", "金絲旗袍", "大魔手套", "手工禮服", "超法手套", "金屬絲袍", "應援頭巾", "細綢旗袍", "紫靈靴", "靈能手套", "灰袍", "黃昏禮服", "紅絲絨服", "雨天娃娃", "銀絲法袍", "淺紫手套", "青木旗袍", "紫絨靴", "銀絲履鞋", "淺紫筒靴", "魔封手套", "晴天娃娃", "能量法袍", "碧藍繩鞋", "芬絲琪手套", "輕靈絲袍", "長白手套", "紅龍戰袍", "狂戰鬥服", "極炎功夫裝", "黑霧神主服", "煉魔手套", "魔龍戰袍", "藍羽功夫裝", "潔藍護腕", "黑主教袍", "極道功夫裝", "煌龍戰袍", "猛虎皮衣", "小貓頭飾", "狸貓頭飾", "服部手套", "星光法帽", "長筒皮靴", "紅磷皮靴", "鋼刺護腕", "翼龍皮靴", "紅蓮靴", "紅衣主教帽", "獸人護手", "白衣主教帽", "隱蔽鬥服", "黑巫帽", "綠龍皮腕", "藍天鬥服", "海藍羽靴", "紅龍皮腕", "赤紅鬥服", "湛空長靴", "幽水長靴", "狼牙鬥服", "魔皮靴", "兔絨服", "朱紅武鬥服", "紅焰刺腕", "長筒布靴", "牛仔長筒靴", "護盾皮靴", "幼龍皮靴", "菁綠長筒靴", "迅狼鬥服", "魔紫法帽", "紅鈴頭帶", "獸皮厚靴", "酷橘皮靴", "烈龍鬥服", "黑龍戰袍", "梟雄鬥服", "紫閻戰袍", "火紅皮靴", "黑曜鋼鞋", "獸骨鋼鐵劍", "闊斧", "鋼法冠", "鋼槌", "王冠", "水靈護手", "狼牙鐵棒", "鋼鍊海賊帽", "騎士長靴", "夜叉鬼刀", "夜影重槌", "羽織法仗", "三刃鋼鐵劍", "邪龍毒刀", "玄鐵長柄斧", "鋼鐵鎧甲", "藍鋼甲", "騎士戰靴", "晴空戰鎧", "精銳騎士長靴", "鋼鐵三叉戟", "守護者之劍", "紫魅鬥冠", "長柄鐮刀", "波浪鋼鐵劍", "海藍金兜", "黑鋼戰靴", "勇者赤冠", "狂戰鎧甲", "迅捷十字槍", "擊刺西洋劍", "鋼鐵羅馬盔", "赤侯鎧甲", "海王尖槍", "精銳西洋劍", "黑鋼護甲", "巨戰長槍", "鷹翼護額", "刺刃鋼腕", "暗紫鎧甲", "森羅鎧甲", "空鳴長劍", "皇羽頭盔", "霸者護腕", "戰慄狂斧", "禁靈法杖", "工匠發條"})
        Me.TextBox4.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TextBox4.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TextBox4.BackColor = System.Drawing.Color.AliceBlue
        Me.TextBox4.Location = New System.Drawing.Point(398, 85)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(134, 22)
        Me.TextBox4.TabIndex = 135
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox4.Visible = False
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.Label1.Location = New System.Drawing.Point(395, 56)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(137, 13)
        Me.Label1.TabIndex = 134
        Me.Label1.Text = "請輸入裝備名稱或字首"
        Me.Label1.Visible = False
        'TextBox3
        Me.TextBox3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(206, 34)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox3.Size = New System.Drawing.Size(530, 396)
        Me.TextBox3.TabIndex = 120
        Me.TextBox3.WordWrap = False
        'Button33
        Me.Button33.Location = New System.Drawing.Point(116, 61)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(50, 38)
        Me.Button33.TabIndex = 114
        Me.Button33.Text = "  資 訊 "
        Me.Button33.UseVisualStyleBackColor = True
        'GroupBox2
        Me.GroupBox2.Controls.Add(Me.Button30)
        Me.GroupBox2.Controls.Add(Me.Button27)
        Me.GroupBox2.Controls.Add(Me.Button22)
        Me.GroupBox2.Controls.Add(Me.Button29)
        Me.GroupBox2.Controls.Add(Me.Button26)
        Me.GroupBox2.Controls.Add(Me.Button33)
        Me.GroupBox2.Location = New System.Drawing.Point(9, 331)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(185, 102)
        Me.GroupBox2.TabIndex = 108
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "其他"
        'ToolStrip4
        Me.ToolStrip4.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip4.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip4.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1})
        Me.ToolStrip4.Location = New System.Drawing.Point(416, 3)
        Me.ToolStrip4.Name = "ToolStrip4"
        Me.ToolStrip4.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip4.Size = New System.Drawing.Size(63, 25)
        Me.ToolStrip4.TabIndex = 130
        Me.ToolStrip4.Text = "ToolStrip4"
        'ToolStripButton1
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton1.ForeColor = System.Drawing.Color.DarkGreen
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(60, 22)
        Me.ToolStripButton1.Text = "最高數值"
        Me.ToolStripButton1.ToolTipText = "最高數值"
        'CheckBox1
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.ForeColor = System.Drawing.Color.Olive
        Me.CheckBox1.Location = New System.Drawing.Point(14, 6)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox1.TabIndex = 133
        Me.CheckBox1.Text = "搜尋"
        Me.CheckBox1.UseVisualStyleBackColor = True
        'LinkLabel1
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Font = New System.Drawing.Font("標楷體", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.LinkLabel1.Location = New System.Drawing.Point(1150, 3)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(71, 15)
        Me.LinkLabel1.TabIndex = 27
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "版權所有"
        Me.LinkLabel1.UseMnemonic = False
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label2.Location = New System.Drawing.Point(719, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(19, 13)
        Me.Label2.TabIndex = 136
        Me.Label2.Text = "10"
        'Form1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(751, 440)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.ToolStrip4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.TextBox3)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "☆ 飄流幻境 ◇ 合成表 ☆　Ver2.6.5　( 2019-04-25 )　　【 作者：示例作者 】"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.ToolStrip4.ResumeLayout(False)
        Me.ToolStrip4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
