Partial Class Form4
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TextBox04 = New System.Windows.Forms.TextBox
        Me.TextBox02 = New System.Windows.Forms.TextBox
        Me.TextBox05 = New System.Windows.Forms.TextBox
        Me.TextBox03 = New System.Windows.Forms.TextBox
        Me.TextBox01 = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.LinkLabel01 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel02 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel03 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.Panel01 = New System.Windows.Forms.Panel
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.Button16 = New System.Windows.Forms.Button
        Me.Button17 = New System.Windows.Forms.Button
        Me.Button18 = New System.Windows.Forms.Button
        Me.Button19 = New System.Windows.Forms.Button
        Me.Button20 = New System.Windows.Forms.Button
        Me.Button21 = New System.Windows.Forms.Button
        Me.Button22 = New System.Windows.Forms.Button
        Me.Button23 = New System.Windows.Forms.Button
        Me.Button24 = New System.Windows.Forms.Button
        Me.Button25 = New System.Windows.Forms.Button
        Me.Button26 = New System.Windows.Forms.Button
        Me.Button27 = New System.Windows.Forms.Button
        Me.Button28 = New System.Windows.Forms.Button
        Me.Button29 = New System.Windows.Forms.Button
        Me.Button30 = New System.Windows.Forms.Button
        Me.Button31 = New System.Windows.Forms.Button
        Me.Button32 = New System.Windows.Forms.Button
        Me.Button33 = New System.Windows.Forms.Button
        Me.Button34 = New System.Windows.Forms.Button
        Me.Button35 = New System.Windows.Forms.Button
        Me.Panel022 = New System.Windows.Forms.Panel
        Me.Button36 = New System.Windows.Forms.Button
        Me.Button37 = New System.Windows.Forms.Button
        Me.Button38 = New System.Windows.Forms.Button
        Me.Button39 = New System.Windows.Forms.Button
        Me.Button40 = New System.Windows.Forms.Button
        Me.Button41 = New System.Windows.Forms.Button
        Me.Button42 = New System.Windows.Forms.Button
        Me.Button43 = New System.Windows.Forms.Button
        Me.Button44 = New System.Windows.Forms.Button
        Me.Button45 = New System.Windows.Forms.Button
        Me.Button46 = New System.Windows.Forms.Button
        Me.Button47 = New System.Windows.Forms.Button
        Me.Button48 = New System.Windows.Forms.Button
        Me.Button49 = New System.Windows.Forms.Button
        Me.Button50 = New System.Windows.Forms.Button
        Me.Button51 = New System.Windows.Forms.Button
        Me.Button52 = New System.Windows.Forms.Button
        Me.Button53 = New System.Windows.Forms.Button
        Me.Button54 = New System.Windows.Forms.Button
        Me.Button55 = New System.Windows.Forms.Button
        Me.Button56 = New System.Windows.Forms.Button
        Me.Button57 = New System.Windows.Forms.Button
        Me.Button58 = New System.Windows.Forms.Button
        Me.Button59 = New System.Windows.Forms.Button
        Me.Button60 = New System.Windows.Forms.Button
        Me.Button61 = New System.Windows.Forms.Button
        Me.Button62 = New System.Windows.Forms.Button
        Me.Button63 = New System.Windows.Forms.Button
        Me.Button64 = New System.Windows.Forms.Button
        Me.Button65 = New System.Windows.Forms.Button
        Me.Button66 = New System.Windows.Forms.Button
        Me.Panel04 = New System.Windows.Forms.Panel
        Me.Button67 = New System.Windows.Forms.Button
        Me.Button68 = New System.Windows.Forms.Button
        Me.Button69 = New System.Windows.Forms.Button
        Me.Button70 = New System.Windows.Forms.Button
        Me.Button71 = New System.Windows.Forms.Button
        Me.Button72 = New System.Windows.Forms.Button
        Me.Button89 = New System.Windows.Forms.Button
        Me.Button90 = New System.Windows.Forms.Button
        Me.Button91 = New System.Windows.Forms.Button
        Me.Button112 = New System.Windows.Forms.Button
        Me.Button113 = New System.Windows.Forms.Button
        Me.Button114 = New System.Windows.Forms.Button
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
        Me.Button139 = New System.Windows.Forms.Button
        Me.Button140 = New System.Windows.Forms.Button
        Me.Button141 = New System.Windows.Forms.Button
        Me.Panel012 = New System.Windows.Forms.Panel
        Me.Button142 = New System.Windows.Forms.Button
        Me.Button143 = New System.Windows.Forms.Button
        Me.Button144 = New System.Windows.Forms.Button
        Me.Button145 = New System.Windows.Forms.Button
        Me.Button146 = New System.Windows.Forms.Button
        Me.Button147 = New System.Windows.Forms.Button
        Me.Button148 = New System.Windows.Forms.Button
        Me.Button149 = New System.Windows.Forms.Button
        Me.Button150 = New System.Windows.Forms.Button
        Me.Button151 = New System.Windows.Forms.Button
        Me.Button152 = New System.Windows.Forms.Button
        Me.Button153 = New System.Windows.Forms.Button
        Me.Button154 = New System.Windows.Forms.Button
        Me.Button155 = New System.Windows.Forms.Button
        Me.Button156 = New System.Windows.Forms.Button
        Me.Button157 = New System.Windows.Forms.Button
        Me.Button158 = New System.Windows.Forms.Button
        Me.Button159 = New System.Windows.Forms.Button
        Me.Button160 = New System.Windows.Forms.Button
        Me.Button161 = New System.Windows.Forms.Button
        Me.Button162 = New System.Windows.Forms.Button
        Me.Button163 = New System.Windows.Forms.Button
        Me.Button164 = New System.Windows.Forms.Button
        Me.Button165 = New System.Windows.Forms.Button
        Me.Button166 = New System.Windows.Forms.Button
        Me.Button167 = New System.Windows.Forms.Button
        Me.Button168 = New System.Windows.Forms.Button
        Me.Button169 = New System.Windows.Forms.Button
        Me.Button170 = New System.Windows.Forms.Button
        Me.Button171 = New System.Windows.Forms.Button
        Me.Button172 = New System.Windows.Forms.Button
        Me.Button173 = New System.Windows.Forms.Button
        Me.Button174 = New System.Windows.Forms.Button
        Me.Button175 = New System.Windows.Forms.Button
        Me.Button176 = New System.Windows.Forms.Button
        Me.Panel03 = New System.Windows.Forms.Panel
        Me.AltPageLink = New System.Windows.Forms.LinkLabel
        Me.FirstPageLink = New System.Windows.Forms.LinkLabel
        Me.Button177 = New System.Windows.Forms.Button
        Me.Button178 = New System.Windows.Forms.Button
        Me.Button179 = New System.Windows.Forms.Button
        Me.Button180 = New System.Windows.Forms.Button
        Me.Button181 = New System.Windows.Forms.Button
        Me.Button182 = New System.Windows.Forms.Button
        Me.Button183 = New System.Windows.Forms.Button
        Me.Button184 = New System.Windows.Forms.Button
        Me.Button185 = New System.Windows.Forms.Button
        Me.Button186 = New System.Windows.Forms.Button
        Me.Button187 = New System.Windows.Forms.Button
        Me.Button188 = New System.Windows.Forms.Button
        Me.Button189 = New System.Windows.Forms.Button
        Me.Button190 = New System.Windows.Forms.Button
        Me.Button191 = New System.Windows.Forms.Button
        Me.Panel01.SuspendLayout()
        Me.Panel022.SuspendLayout()
        Me.Panel04.SuspendLayout()
        Me.Panel012.SuspendLayout()
        Me.Panel03.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBox04
        '
        Me.TextBox04.Location = New System.Drawing.Point(12, 30)
        Me.TextBox04.Name = "TextBox04"
        Me.TextBox04.Size = New System.Drawing.Size(110, 20)
        Me.TextBox04.TabIndex = 0
        '
        'TextBox02
        '
        Me.TextBox02.Location = New System.Drawing.Point(12, 60)
        Me.TextBox02.Name = "TextBox02"
        Me.TextBox02.Size = New System.Drawing.Size(110, 20)
        Me.TextBox02.TabIndex = 1
        '
        'TextBox05
        '
        Me.TextBox05.Location = New System.Drawing.Point(12, 90)
        Me.TextBox05.Name = "TextBox05"
        Me.TextBox05.Size = New System.Drawing.Size(110, 20)
        Me.TextBox05.TabIndex = 2
        '
        'TextBox03
        '
        Me.TextBox03.Location = New System.Drawing.Point(12, 120)
        Me.TextBox03.Name = "TextBox03"
        Me.TextBox03.Size = New System.Drawing.Size(110, 20)
        Me.TextBox03.TabIndex = 3
        '
        'TextBox01
        '
        Me.TextBox01.Location = New System.Drawing.Point(12, 150)
        Me.TextBox01.Name = "TextBox01"
        Me.TextBox01.Size = New System.Drawing.Size(110, 20)
        Me.TextBox01.TabIndex = 4
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 185)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(110, 23)
        Me.Button1.TabIndex = 5
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(12, 214)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(110, 23)
        Me.Button2.TabIndex = 6
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(12, 243)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(110, 23)
        Me.Button3.TabIndex = 7
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(12, 272)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(110, 23)
        Me.Button4.TabIndex = 8
        Me.Button4.UseVisualStyleBackColor = True
        '
        'LinkLabel01
        '
        Me.LinkLabel01.AutoSize = True
        Me.LinkLabel01.Location = New System.Drawing.Point(140, 9)
        Me.LinkLabel01.Name = "LinkLabel01"
        Me.LinkLabel01.Size = New System.Drawing.Size(66, 13)
        Me.LinkLabel01.TabIndex = 9
        Me.LinkLabel01.TabStop = True
        Me.LinkLabel01.Text = "LinkLabel01"
        '
        'LinkLabel02
        '
        Me.LinkLabel02.AutoSize = True
        Me.LinkLabel02.Location = New System.Drawing.Point(212, 9)
        Me.LinkLabel02.Name = "LinkLabel02"
        Me.LinkLabel02.Size = New System.Drawing.Size(66, 13)
        Me.LinkLabel02.TabIndex = 10
        Me.LinkLabel02.TabStop = True
        Me.LinkLabel02.Text = "LinkLabel02"
        '
        'LinkLabel03
        '
        Me.LinkLabel03.AutoSize = True
        Me.LinkLabel03.Location = New System.Drawing.Point(284, 9)
        Me.LinkLabel03.Name = "LinkLabel03"
        Me.LinkLabel03.Size = New System.Drawing.Size(66, 13)
        Me.LinkLabel03.TabIndex = 11
        Me.LinkLabel03.TabStop = True
        Me.LinkLabel03.Text = "LinkLabel03"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(12, 306)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(60, 13)
        Me.LinkLabel1.TabIndex = 12
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "LinkLabel1"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(78, 306)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(60, 13)
        Me.LinkLabel2.TabIndex = 13
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "LinkLabel2"
        '
        'Panel01
        '
        Me.Panel01.Controls.Add(Me.Button5)
        Me.Panel01.Controls.Add(Me.Button6)
        Me.Panel01.Controls.Add(Me.Button7)
        Me.Panel01.Controls.Add(Me.Button8)
        Me.Panel01.Controls.Add(Me.Button9)
        Me.Panel01.Controls.Add(Me.Button10)
        Me.Panel01.Controls.Add(Me.Button11)
        Me.Panel01.Controls.Add(Me.Button12)
        Me.Panel01.Controls.Add(Me.Button13)
        Me.Panel01.Controls.Add(Me.Button14)
        Me.Panel01.Controls.Add(Me.Button15)
        Me.Panel01.Controls.Add(Me.Button16)
        Me.Panel01.Controls.Add(Me.Button17)
        Me.Panel01.Controls.Add(Me.Button18)
        Me.Panel01.Controls.Add(Me.Button19)
        Me.Panel01.Controls.Add(Me.Button20)
        Me.Panel01.Controls.Add(Me.Button21)
        Me.Panel01.Controls.Add(Me.Button22)
        Me.Panel01.Controls.Add(Me.Button23)
        Me.Panel01.Controls.Add(Me.Button24)
        Me.Panel01.Controls.Add(Me.Button25)
        Me.Panel01.Controls.Add(Me.Button26)
        Me.Panel01.Controls.Add(Me.Button27)
        Me.Panel01.Controls.Add(Me.Button28)
        Me.Panel01.Controls.Add(Me.Button29)
        Me.Panel01.Controls.Add(Me.Button30)
        Me.Panel01.Controls.Add(Me.Button31)
        Me.Panel01.Controls.Add(Me.Button32)
        Me.Panel01.Controls.Add(Me.Button33)
        Me.Panel01.Controls.Add(Me.Button34)
        Me.Panel01.Controls.Add(Me.Button35)
        Me.Panel01.Location = New System.Drawing.Point(140, 30)
        Me.Panel01.Name = "Panel01"
        Me.Panel01.Size = New System.Drawing.Size(340, 290)
        Me.Panel01.TabIndex = 14
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(3, 3)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(80, 23)
        Me.Button5.TabIndex = 0
        Me.Button5.Text = StringLookup.ac(-351156425)
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(87, 3)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(80, 23)
        Me.Button6.TabIndex = 1
        Me.Button6.Text = StringLookup.ac(-351156360)
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(171, 3)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(80, 23)
        Me.Button7.TabIndex = 2
        Me.Button7.Text = StringLookup.ac(-351157061)
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(255, 3)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(80, 23)
        Me.Button8.TabIndex = 3
        Me.Button8.Text = StringLookup.ac(-351157013)
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(3, 29)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(80, 23)
        Me.Button9.TabIndex = 4
        Me.Button9.Text = StringLookup.ac(-351157203)
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(87, 29)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(80, 23)
        Me.Button10.TabIndex = 5
        Me.Button10.Text = StringLookup.ac(-351157137)
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(171, 29)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(80, 23)
        Me.Button11.TabIndex = 6
        Me.Button11.Text = StringLookup.ac(-351156845)
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(255, 29)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(80, 23)
        Me.Button12.TabIndex = 7
        Me.Button12.Text = StringLookup.ac(-351156772)
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(3, 55)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(80, 23)
        Me.Button13.TabIndex = 8
        Me.Button13.Text = StringLookup.ac(-351156984)
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(87, 55)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(80, 23)
        Me.Button14.TabIndex = 9
        Me.Button14.Text = StringLookup.ac(-351155552)
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(171, 55)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(80, 23)
        Me.Button15.TabIndex = 10
        Me.Button15.Text = StringLookup.ac(-351155477)
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(255, 55)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(80, 23)
        Me.Button16.TabIndex = 11
        Me.Button16.Text = StringLookup.ac(-351155690)
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(3, 81)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(80, 23)
        Me.Button17.TabIndex = 12
        Me.Button17.Text = StringLookup.ac(-351155648)
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(87, 81)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(80, 23)
        Me.Button18.TabIndex = 13
        Me.Button18.Text = StringLookup.ac(-351155321)
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.Location = New System.Drawing.Point(171, 81)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(80, 23)
        Me.Button19.TabIndex = 14
        Me.Button19.Text = StringLookup.ac(-351155408)
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(255, 81)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(80, 23)
        Me.Button20.TabIndex = 15
        Me.Button20.Text = StringLookup.ac(-351155354)
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(3, 107)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(80, 23)
        Me.Button21.TabIndex = 16
        Me.Button21.Text = StringLookup.ac(-351156050)
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Button22
        '
        Me.Button22.Location = New System.Drawing.Point(87, 107)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(80, 23)
        Me.Button22.TabIndex = 17
        Me.Button22.Text = StringLookup.ac(-351156010)
        Me.Button22.UseVisualStyleBackColor = True
        '
        'Button23
        '
        Me.Button23.Location = New System.Drawing.Point(171, 107)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(80, 23)
        Me.Button23.TabIndex = 18
        Me.Button23.Text = StringLookup.ac(-351156196)
        Me.Button23.UseVisualStyleBackColor = True
        '
        'Button24
        '
        Me.Button24.Location = New System.Drawing.Point(255, 107)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(80, 23)
        Me.Button24.TabIndex = 19
        Me.Button24.Text = StringLookup.ac(-351156155)
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Button25
        '
        Me.Button25.Location = New System.Drawing.Point(3, 133)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(80, 23)
        Me.Button25.TabIndex = 20
        Me.Button25.Text = StringLookup.ac(-351155826)
        Me.Button25.UseVisualStyleBackColor = True
        '
        'Button26
        '
        Me.Button26.Location = New System.Drawing.Point(87, 133)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(80, 23)
        Me.Button26.TabIndex = 21
        Me.Button26.Text = StringLookup.ac(-351155933)
        Me.Button26.UseVisualStyleBackColor = True
        '
        'Button27
        '
        Me.Button27.Location = New System.Drawing.Point(171, 133)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(80, 23)
        Me.Button27.TabIndex = 22
        Me.Button27.Text = StringLookup.ac(-351155860)
        Me.Button27.UseVisualStyleBackColor = True
        '
        'Button28
        '
        Me.Button28.Location = New System.Drawing.Point(255, 133)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(80, 23)
        Me.Button28.TabIndex = 23
        Me.Button28.Text = StringLookup.ac(-351154538)
        Me.Button28.UseVisualStyleBackColor = True
        '
        'Button29
        '
        Me.Button29.Location = New System.Drawing.Point(3, 159)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(80, 23)
        Me.Button29.TabIndex = 24
        Me.Button29.Text = StringLookup.ac(-351154496)
        Me.Button29.UseVisualStyleBackColor = True
        '
        'Button30
        '
        Me.Button30.Location = New System.Drawing.Point(87, 159)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(80, 23)
        Me.Button30.TabIndex = 25
        Me.Button30.Text = StringLookup.ac(-351154677)
        Me.Button30.UseVisualStyleBackColor = True
        '
        'Button31
        '
        Me.Button31.Location = New System.Drawing.Point(171, 159)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(80, 23)
        Me.Button31.TabIndex = 26
        Me.Button31.Text = StringLookup.ac(-351154248)
        Me.Button31.UseVisualStyleBackColor = True
        '
        'Button32
        '
        Me.Button32.Location = New System.Drawing.Point(255, 159)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(80, 23)
        Me.Button32.TabIndex = 27
        Me.Button32.Text = StringLookup.ac(-351154222)
        Me.Button32.UseVisualStyleBackColor = True
        '
        'Button33
        '
        Me.Button33.Location = New System.Drawing.Point(3, 185)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(80, 23)
        Me.Button33.TabIndex = 28
        Me.Button33.Text = StringLookup.ac(-351154402)
        Me.Button33.UseVisualStyleBackColor = True
        '
        'Button34
        '
        Me.Button34.Location = New System.Drawing.Point(87, 185)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(80, 23)
        Me.Button34.TabIndex = 29
        Me.Button34.Text = StringLookup.ac(-351154358)
        Me.Button34.UseVisualStyleBackColor = True
        '
        'Button35
        '
        Me.Button35.Location = New System.Drawing.Point(171, 185)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(80, 23)
        Me.Button35.TabIndex = 30
        Me.Button35.Text = StringLookup.ac(-351154955)
        Me.Button35.UseVisualStyleBackColor = True
        '
        'Panel022
        '
        Me.Panel022.Controls.Add(Me.Button36)
        Me.Panel022.Controls.Add(Me.Button37)
        Me.Panel022.Controls.Add(Me.Button38)
        Me.Panel022.Controls.Add(Me.Button39)
        Me.Panel022.Controls.Add(Me.Button40)
        Me.Panel022.Controls.Add(Me.Button41)
        Me.Panel022.Controls.Add(Me.Button42)
        Me.Panel022.Controls.Add(Me.Button43)
        Me.Panel022.Controls.Add(Me.Button44)
        Me.Panel022.Controls.Add(Me.Button45)
        Me.Panel022.Controls.Add(Me.Button46)
        Me.Panel022.Controls.Add(Me.Button47)
        Me.Panel022.Controls.Add(Me.Button48)
        Me.Panel022.Controls.Add(Me.Button49)
        Me.Panel022.Controls.Add(Me.Button50)
        Me.Panel022.Controls.Add(Me.Button51)
        Me.Panel022.Controls.Add(Me.Button52)
        Me.Panel022.Controls.Add(Me.Button53)
        Me.Panel022.Controls.Add(Me.Button54)
        Me.Panel022.Controls.Add(Me.Button55)
        Me.Panel022.Controls.Add(Me.Button56)
        Me.Panel022.Controls.Add(Me.Button57)
        Me.Panel022.Controls.Add(Me.Button58)
        Me.Panel022.Controls.Add(Me.Button59)
        Me.Panel022.Controls.Add(Me.Button60)
        Me.Panel022.Controls.Add(Me.Button61)
        Me.Panel022.Controls.Add(Me.Button62)
        Me.Panel022.Controls.Add(Me.Button63)
        Me.Panel022.Controls.Add(Me.Button64)
        Me.Panel022.Controls.Add(Me.Button65)
        Me.Panel022.Controls.Add(Me.Button66)
        Me.Panel022.Location = New System.Drawing.Point(490, 30)
        Me.Panel022.Name = "Panel022"
        Me.Panel022.Size = New System.Drawing.Size(340, 290)
        Me.Panel022.TabIndex = 15
        '
        'Button36
        '
        Me.Button36.Location = New System.Drawing.Point(3, 3)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(80, 23)
        Me.Button36.TabIndex = 0
        Me.Button36.Text = StringLookup.ac(-351155158)
        Me.Button36.UseVisualStyleBackColor = True
        '
        'Button37
        '
        Me.Button37.Location = New System.Drawing.Point(87, 3)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(80, 23)
        Me.Button37.TabIndex = 1
        Me.Button37.Text = StringLookup.ac(-351155135)
        Me.Button37.UseVisualStyleBackColor = True
        '
        'Button38
        '
        Me.Button38.Location = New System.Drawing.Point(171, 3)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(80, 23)
        Me.Button38.TabIndex = 2
        Me.Button38.Text = StringLookup.ac(-351154715)
        Me.Button38.UseVisualStyleBackColor = True
        '
        'Button39
        '
        Me.Button39.Location = New System.Drawing.Point(255, 3)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(80, 23)
        Me.Button39.TabIndex = 3
        Me.Button39.Text = StringLookup.ac(-351154917)
        Me.Button39.UseVisualStyleBackColor = True
        '
        'Button40
        '
        Me.Button40.Location = New System.Drawing.Point(3, 29)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(80, 23)
        Me.Button40.TabIndex = 4
        Me.Button40.Text = StringLookup.ac(-351153487)
        Me.Button40.UseVisualStyleBackColor = True
        '
        'Button41
        '
        Me.Button41.Location = New System.Drawing.Point(87, 29)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(80, 23)
        Me.Button41.TabIndex = 5
        Me.Button41.Text = StringLookup.ac(-351153436)
        Me.Button41.UseVisualStyleBackColor = True
        '
        'Button42
        '
        Me.Button42.Location = New System.Drawing.Point(171, 29)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(80, 23)
        Me.Button42.TabIndex = 6
        Me.Button42.Text = StringLookup.ac(-351153647)
        Me.Button42.UseVisualStyleBackColor = True
        '
        'Button43
        '
        Me.Button43.Location = New System.Drawing.Point(255, 29)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(80, 23)
        Me.Button43.TabIndex = 7
        Me.Button43.Text = StringLookup.ac(-351153599)
        Me.Button43.UseVisualStyleBackColor = True
        '
        'Button44
        '
        Me.Button44.Location = New System.Drawing.Point(3, 55)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(80, 23)
        Me.Button44.TabIndex = 8
        Me.Button44.Text = StringLookup.ac(-351153157)
        Me.Button44.UseVisualStyleBackColor = True
        '
        'Button45
        '
        Me.Button45.Location = New System.Drawing.Point(87, 55)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(80, 23)
        Me.Button45.TabIndex = 9
        Me.Button45.Text = StringLookup.ac(-351153367)
        Me.Button45.UseVisualStyleBackColor = True
        '
        'Button46
        '
        Me.Button46.Location = New System.Drawing.Point(171, 55)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(80, 23)
        Me.Button46.TabIndex = 10
        Me.Button46.Text = StringLookup.ac(-351153320)
        Me.Button46.UseVisualStyleBackColor = True
        '
        'Button47
        '
        Me.Button47.Location = New System.Drawing.Point(255, 55)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(80, 23)
        Me.Button47.TabIndex = 11
        Me.Button47.Text = StringLookup.ac(-351154041)
        Me.Button47.UseVisualStyleBackColor = True
        '
        'Button48
        '
        Me.Button48.Location = New System.Drawing.Point(3, 81)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(80, 23)
        Me.Button48.TabIndex = 12
        Me.Button48.Text = StringLookup.ac(-351154119)
        Me.Button48.UseVisualStyleBackColor = True
        '
        'Button49
        '
        Me.Button49.Location = New System.Drawing.Point(87, 81)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(80, 23)
        Me.Button49.TabIndex = 13
        Me.Button49.Text = StringLookup.ac(-351154066)
        Me.Button49.UseVisualStyleBackColor = True
        '
        'Button50
        '
        Me.Button50.Location = New System.Drawing.Point(171, 81)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(80, 23)
        Me.Button50.TabIndex = 14
        Me.Button50.Text = StringLookup.ac(-351153779)
        Me.Button50.UseVisualStyleBackColor = True
        '
        'Button51
        '
        Me.Button51.Location = New System.Drawing.Point(255, 81)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(80, 23)
        Me.Button51.TabIndex = 15
        Me.Button51.Text = StringLookup.ac(-351153888)
        Me.Button51.UseVisualStyleBackColor = True
        '
        'Button52
        '
        Me.Button52.Location = New System.Drawing.Point(3, 107)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(80, 23)
        Me.Button52.TabIndex = 16
        Me.Button52.Text = StringLookup.ac(-351153836)
        Me.Button52.UseVisualStyleBackColor = True
        '
        'Button53
        '
        Me.Button53.Location = New System.Drawing.Point(87, 107)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(80, 23)
        Me.Button53.TabIndex = 17
        Me.Button53.Text = StringLookup.ac(-351152506)
        Me.Button53.UseVisualStyleBackColor = True
        '
        'Button54
        '
        Me.Button54.Location = New System.Drawing.Point(171, 107)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(80, 23)
        Me.Button54.TabIndex = 18
        Me.Button54.Text = StringLookup.ac(-351152589)
        Me.Button54.UseVisualStyleBackColor = True
        '
        'Button55
        '
        Me.Button55.Location = New System.Drawing.Point(255, 107)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(80, 23)
        Me.Button55.TabIndex = 19
        Me.Button55.Text = StringLookup.ac(-351152542)
        Me.Button55.UseVisualStyleBackColor = True
        '
        'Button56
        '
        Me.Button56.Location = New System.Drawing.Point(3, 133)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(80, 23)
        Me.Button56.TabIndex = 20
        Me.Button56.Text = StringLookup.ac(-351152228)
        Me.Button56.UseVisualStyleBackColor = True
        '
        'Button57
        '
        Me.Button57.Location = New System.Drawing.Point(87, 133)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(80, 23)
        Me.Button57.TabIndex = 21
        Me.Button57.Text = StringLookup.ac(-351152183)
        Me.Button57.UseVisualStyleBackColor = True
        '
        'Button58
        '
        Me.Button58.Location = New System.Drawing.Point(171, 133)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(80, 23)
        Me.Button58.TabIndex = 22
        Me.Button58.Text = StringLookup.ac(-351152265)
        Me.Button58.UseVisualStyleBackColor = True
        '
        'Button59
        '
        Me.Button59.Location = New System.Drawing.Point(255, 133)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(80, 23)
        Me.Button59.TabIndex = 23
        Me.Button59.Text = StringLookup.ac(-351152979)
        Me.Button59.UseVisualStyleBackColor = True
        '
        'Button60
        '
        Me.Button60.Location = New System.Drawing.Point(3, 159)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(80, 23)
        Me.Button60.TabIndex = 24
        Me.Button60.Text = StringLookup.ac(-351152933)
        Me.Button60.UseVisualStyleBackColor = True
        '
        'Button61
        '
        Me.Button61.Location = New System.Drawing.Point(87, 159)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(80, 23)
        Me.Button61.TabIndex = 25
        Me.Button61.Text = StringLookup.ac(-351153140)
        Me.Button61.UseVisualStyleBackColor = True
        '
        'Button62
        '
        Me.Button62.Location = New System.Drawing.Point(171, 159)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(80, 23)
        Me.Button62.TabIndex = 26
        Me.Button62.Text = StringLookup.ac(-351152727)
        Me.Button62.UseVisualStyleBackColor = True
        '
        'Button63
        '
        Me.Button63.Location = New System.Drawing.Point(255, 159)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(80, 23)
        Me.Button63.TabIndex = 27
        Me.Button63.Text = StringLookup.ac(-351152679)
        Me.Button63.UseVisualStyleBackColor = True
        '
        'Button64
        '
        Me.Button64.Location = New System.Drawing.Point(3, 185)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(80, 23)
        Me.Button64.TabIndex = 28
        Me.Button64.Text = StringLookup.ac(-351152887)
        Me.Button64.UseVisualStyleBackColor = True
        '
        'Button65
        '
        Me.Button65.Location = New System.Drawing.Point(87, 185)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(80, 23)
        Me.Button65.TabIndex = 29
        Me.Button65.Text = StringLookup.ac(-351151430)
        Me.Button65.UseVisualStyleBackColor = True
        '
        'Button66
        '
        Me.Button66.Location = New System.Drawing.Point(171, 185)
        Me.Button66.Name = "Button66"
        Me.Button66.Size = New System.Drawing.Size(80, 23)
        Me.Button66.TabIndex = 30
        Me.Button66.Text = StringLookup.ac(-351151380)
        Me.Button66.UseVisualStyleBackColor = True
        '
        'Panel04
        '
        Me.Panel04.Controls.Add(Me.Button67)
        Me.Panel04.Controls.Add(Me.Button68)
        Me.Panel04.Controls.Add(Me.Button69)
        Me.Panel04.Controls.Add(Me.Button70)
        Me.Panel04.Controls.Add(Me.Button71)
        Me.Panel04.Controls.Add(Me.Button72)
        Me.Panel04.Controls.Add(Me.Button89)
        Me.Panel04.Controls.Add(Me.Button90)
        Me.Panel04.Controls.Add(Me.Button91)
        Me.Panel04.Controls.Add(Me.Button112)
        Me.Panel04.Controls.Add(Me.Button113)
        Me.Panel04.Controls.Add(Me.Button114)
        Me.Panel04.Controls.Add(Me.Button115)
        Me.Panel04.Controls.Add(Me.Button116)
        Me.Panel04.Controls.Add(Me.Button117)
        Me.Panel04.Controls.Add(Me.Button118)
        Me.Panel04.Controls.Add(Me.Button119)
        Me.Panel04.Controls.Add(Me.Button120)
        Me.Panel04.Controls.Add(Me.Button121)
        Me.Panel04.Controls.Add(Me.Button122)
        Me.Panel04.Controls.Add(Me.Button123)
        Me.Panel04.Controls.Add(Me.Button124)
        Me.Panel04.Controls.Add(Me.Button125)
        Me.Panel04.Controls.Add(Me.Button126)
        Me.Panel04.Controls.Add(Me.Button127)
        Me.Panel04.Controls.Add(Me.Button128)
        Me.Panel04.Controls.Add(Me.Button129)
        Me.Panel04.Controls.Add(Me.Button130)
        Me.Panel04.Controls.Add(Me.Button131)
        Me.Panel04.Controls.Add(Me.Button132)
        Me.Panel04.Controls.Add(Me.Button133)
        Me.Panel04.Controls.Add(Me.Button134)
        Me.Panel04.Controls.Add(Me.Button135)
        Me.Panel04.Controls.Add(Me.Button136)
        Me.Panel04.Controls.Add(Me.Button137)
        Me.Panel04.Controls.Add(Me.Button138)
        Me.Panel04.Controls.Add(Me.Button139)
        Me.Panel04.Controls.Add(Me.Button140)
        Me.Panel04.Controls.Add(Me.Button141)
        Me.Panel04.Location = New System.Drawing.Point(140, 30)
        Me.Panel04.Name = "Panel04"
        Me.Panel04.Size = New System.Drawing.Size(340, 290)
        Me.Panel04.TabIndex = 16
        '
        'Button67
        '
        Me.Button67.Location = New System.Drawing.Point(3, 3)
        Me.Button67.Name = "Button67"
        Me.Button67.Size = New System.Drawing.Size(80, 23)
        Me.Button67.TabIndex = 0
        Me.Button67.Text = StringLookup.ac(-351151616)
        Me.Button67.UseVisualStyleBackColor = True
        '
        'Button68
        '
        Me.Button68.Location = New System.Drawing.Point(87, 3)
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(80, 23)
        Me.Button68.TabIndex = 1
        Me.Button68.Text = StringLookup.ac(-351151199)
        Me.Button68.UseVisualStyleBackColor = True
        '
        'Button69
        '
        Me.Button69.Location = New System.Drawing.Point(171, 3)
        Me.Button69.Name = "Button69"
        Me.Button69.Size = New System.Drawing.Size(80, 23)
        Me.Button69.TabIndex = 2
        Me.Button69.Text = StringLookup.ac(-351151148)
        Me.Button69.UseVisualStyleBackColor = True
        '
        'Button70
        '
        Me.Button70.Location = New System.Drawing.Point(255, 3)
        Me.Button70.Name = "Button70"
        Me.Button70.Size = New System.Drawing.Size(80, 23)
        Me.Button70.TabIndex = 3
        Me.Button70.Text = StringLookup.ac(-351151353)
        Me.Button70.UseVisualStyleBackColor = True
        '
        'Button71
        '
        Me.Button71.Location = New System.Drawing.Point(3, 29)
        Me.Button71.Name = "Button71"
        Me.Button71.Size = New System.Drawing.Size(80, 23)
        Me.Button71.TabIndex = 4
        Me.Button71.Text = StringLookup.ac(-351151943)
        Me.Button71.UseVisualStyleBackColor = True
        '
        'Button72
        '
        Me.Button72.Location = New System.Drawing.Point(87, 29)
        Me.Button72.Name = "Button72"
        Me.Button72.Size = New System.Drawing.Size(80, 23)
        Me.Button72.TabIndex = 5
        Me.Button72.Text = StringLookup.ac(-351151915)
        Me.Button72.UseVisualStyleBackColor = True
        '
        'Button89
        '
        Me.Button89.Location = New System.Drawing.Point(171, 29)
        Me.Button89.Name = "Button89"
        Me.Button89.Size = New System.Drawing.Size(80, 23)
        Me.Button89.TabIndex = 6
        Me.Button89.Text = StringLookup.ac(-351152013)
        Me.Button89.UseVisualStyleBackColor = True
        '
        'Button90
        '
        Me.Button90.Location = New System.Drawing.Point(255, 29)
        Me.Button90.Name = "Button90"
        Me.Button90.Size = New System.Drawing.Size(80, 23)
        Me.Button90.TabIndex = 7
        Me.Button90.Text = StringLookup.ac(-351151714)
        Me.Button90.UseVisualStyleBackColor = True
        '
        'Button91
        '
        Me.Button91.Location = New System.Drawing.Point(3, 55)
        Me.Button91.Name = "Button91"
        Me.Button91.Size = New System.Drawing.Size(80, 23)
        Me.Button91.TabIndex = 8
        Me.Button91.Text = StringLookup.ac(-351151813)
        Me.Button91.UseVisualStyleBackColor = True
        '
        'Button112
        '
        Me.Button112.Location = New System.Drawing.Point(87, 55)
        Me.Button112.Name = "Button112"
        Me.Button112.Size = New System.Drawing.Size(80, 23)
        Me.Button112.TabIndex = 9
        Me.Button112.Text = StringLookup.ac(-351151784)
        Me.Button112.UseVisualStyleBackColor = True
        '
        'Button113
        '
        Me.Button113.Location = New System.Drawing.Point(171, 55)
        Me.Button113.Name = "Button113"
        Me.Button113.Size = New System.Drawing.Size(80, 23)
        Me.Button113.TabIndex = 10
        Me.Button113.Text = StringLookup.ac(-351164506)
        Me.Button113.UseVisualStyleBackColor = True
        '
        'Button114
        '
        Me.Button114.Location = New System.Drawing.Point(255, 55)
        Me.Button114.Name = "Button114"
        Me.Button114.Size = New System.Drawing.Size(80, 23)
        Me.Button114.TabIndex = 11
        Me.Button114.Text = StringLookup.ac(-351164435)
        Me.Button114.UseVisualStyleBackColor = True
        '
        'Button115
        '
        Me.Button115.Location = New System.Drawing.Point(3, 81)
        Me.Button115.Name = "Button115"
        Me.Button115.Size = New System.Drawing.Size(80, 23)
        Me.Button115.TabIndex = 12
        Me.Button115.Text = StringLookup.ac(-351164650)
        Me.Button115.UseVisualStyleBackColor = True
        '
        'Button116
        '
        Me.Button116.Location = New System.Drawing.Point(87, 81)
        Me.Button116.Name = "Button116"
        Me.Button116.Size = New System.Drawing.Size(80, 23)
        Me.Button116.TabIndex = 13
        Me.Button116.Text = StringLookup.ac(-351164596)
        Me.Button116.UseVisualStyleBackColor = True
        '
        'Button117
        '
        Me.Button117.Location = New System.Drawing.Point(171, 81)
        Me.Button117.Name = "Button117"
        Me.Button117.Size = New System.Drawing.Size(80, 23)
        Me.Button117.TabIndex = 14
        Me.Button117.Text = StringLookup.ac(-351165196)
        Me.Button117.UseVisualStyleBackColor = True
        '
        'Button118
        '
        Me.Button118.Location = New System.Drawing.Point(255, 81)
        Me.Button118.Name = "Button118"
        Me.Button118.Size = New System.Drawing.Size(80, 23)
        Me.Button118.TabIndex = 15
        Me.Button118.Text = StringLookup.ac(-351165380)
        Me.Button118.UseVisualStyleBackColor = True
        '
        'Button119
        '
        Me.Button119.Location = New System.Drawing.Point(3, 107)
        Me.Button119.Name = "Button119"
        Me.Button119.Size = New System.Drawing.Size(80, 23)
        Me.Button119.TabIndex = 16
        Me.Button119.Text = StringLookup.ac(-351165339)
        Me.Button119.UseVisualStyleBackColor = True
        '
        'Button120
        '
        Me.Button120.Location = New System.Drawing.Point(87, 107)
        Me.Button120.Name = "Button120"
        Me.Button120.Size = New System.Drawing.Size(80, 23)
        Me.Button120.TabIndex = 17
        Me.Button120.Text = StringLookup.ac(-351165034)
        Me.Button120.UseVisualStyleBackColor = True
        '
        'Button121
        '
        Me.Button121.Location = New System.Drawing.Point(171, 107)
        Me.Button121.Name = "Button121"
        Me.Button121.Size = New System.Drawing.Size(80, 23)
        Me.Button121.TabIndex = 18
        Me.Button121.Text = StringLookup.ac(-351164983)
        Me.Button121.UseVisualStyleBackColor = True
        '
        'Button122
        '
        Me.Button122.Location = New System.Drawing.Point(255, 107)
        Me.Button122.Name = "Button122"
        Me.Button122.Size = New System.Drawing.Size(80, 23)
        Me.Button122.TabIndex = 19
        Me.Button122.Text = StringLookup.ac(-351165079)
        Me.Button122.UseVisualStyleBackColor = True
        '
        'Button123
        '
        Me.Button123.Location = New System.Drawing.Point(3, 133)
        Me.Button123.Name = "Button123"
        Me.Button123.Size = New System.Drawing.Size(80, 23)
        Me.Button123.TabIndex = 20
        Me.Button123.Text = StringLookup.ac(-351163749)
        Me.Button123.UseVisualStyleBackColor = True
        '
        'Button124
        '
        Me.Button124.Location = New System.Drawing.Point(87, 133)
        Me.Button124.Name = "Button124"
        Me.Button124.Size = New System.Drawing.Size(80, 23)
        Me.Button124.TabIndex = 21
        Me.Button124.Text = StringLookup.ac(-351163699)
        Me.Button124.UseVisualStyleBackColor = True
        '
        'Button125
        '
        Me.Button125.Location = New System.Drawing.Point(171, 133)
        Me.Button125.Name = "Button125"
        Me.Button125.Size = New System.Drawing.Size(80, 23)
        Me.Button125.TabIndex = 22
        Me.Button125.Text = StringLookup.ac(-351163808)
        Me.Button125.UseVisualStyleBackColor = True
        '
        'Button126
        '
        Me.Button126.Location = New System.Drawing.Point(255, 133)
        Me.Button126.Name = "Button126"
        Me.Button126.Size = New System.Drawing.Size(80, 23)
        Me.Button126.TabIndex = 23
        Me.Button126.Text = StringLookup.ac(-351163478)
        Me.Button126.UseVisualStyleBackColor = True
        '
        'Button127
        '
        Me.Button127.Location = New System.Drawing.Point(3, 159)
        Me.Button127.Name = "Button127"
        Me.Button127.Size = New System.Drawing.Size(80, 23)
        Me.Button127.TabIndex = 24
        Me.Button127.Text = StringLookup.ac(-351163434)
        Me.Button127.UseVisualStyleBackColor = True
        '
        'Button128
        '
        Me.Button128.Location = New System.Drawing.Point(87, 159)
        Me.Button128.Name = "Button128"
        Me.Button128.Size = New System.Drawing.Size(80, 23)
        Me.Button128.TabIndex = 25
        Me.Button128.Text = StringLookup.ac(-351163636)
        Me.Button128.UseVisualStyleBackColor = True
        '
        'Button129
        '
        Me.Button129.Location = New System.Drawing.Point(171, 159)
        Me.Button129.Name = "Button129"
        Me.Button129.Size = New System.Drawing.Size(80, 23)
        Me.Button129.TabIndex = 26
        Me.Button129.Text = StringLookup.ac(-351164235)
        Me.Button129.UseVisualStyleBackColor = True
        '
        'Button130
        '
        Me.Button130.Location = New System.Drawing.Point(255, 159)
        Me.Button130.Name = "Button130"
        Me.Button130.Size = New System.Drawing.Size(80, 23)
        Me.Button130.TabIndex = 27
        Me.Button130.Text = StringLookup.ac(-351164161)
        Me.Button130.UseVisualStyleBackColor = True
        '
        'Button131
        '
        Me.Button131.Location = New System.Drawing.Point(3, 185)
        Me.Button131.Name = "Button131"
        Me.Button131.Size = New System.Drawing.Size(80, 23)
        Me.Button131.TabIndex = 28
        Me.Button131.Text = StringLookup.ac(-351164394)
        Me.Button131.UseVisualStyleBackColor = True
        '
        'Button132
        '
        Me.Button132.Location = New System.Drawing.Point(87, 185)
        Me.Button132.Name = "Button132"
        Me.Button132.Size = New System.Drawing.Size(80, 23)
        Me.Button132.TabIndex = 29
        Me.Button132.Text = StringLookup.ac(-351164338)
        Me.Button132.UseVisualStyleBackColor = True
        '
        'Button133
        '
        Me.Button133.Location = New System.Drawing.Point(171, 185)
        Me.Button133.Name = "Button133"
        Me.Button133.Size = New System.Drawing.Size(80, 23)
        Me.Button133.TabIndex = 30
        Me.Button133.Text = StringLookup.ac(-351163928)
        Me.Button133.UseVisualStyleBackColor = True
        '
        'Button134
        '
        Me.Button134.Location = New System.Drawing.Point(255, 185)
        Me.Button134.Name = "Button134"
        Me.Button134.Size = New System.Drawing.Size(80, 23)
        Me.Button134.TabIndex = 31
        Me.Button134.Text = StringLookup.ac(-351164145)
        Me.Button134.UseVisualStyleBackColor = True
        '
        'Button135
        '
        Me.Button135.Location = New System.Drawing.Point(3, 211)
        Me.Button135.Name = "Button135"
        Me.Button135.Size = New System.Drawing.Size(80, 23)
        Me.Button135.TabIndex = 32
        Me.Button135.Text = StringLookup.ac(-351162712)
        Me.Button135.UseVisualStyleBackColor = True
        '
        'Button136
        '
        Me.Button136.Location = New System.Drawing.Point(87, 211)
        Me.Button136.Name = "Button136"
        Me.Button136.Size = New System.Drawing.Size(80, 23)
        Me.Button136.TabIndex = 33
        Me.Button136.Text = StringLookup.ac(-351162687)
        Me.Button136.UseVisualStyleBackColor = True
        '
        'Button137
        '
        Me.Button137.Location = New System.Drawing.Point(171, 211)
        Me.Button137.Name = "Button137"
        Me.Button137.Size = New System.Drawing.Size(80, 23)
        Me.Button137.TabIndex = 34
        Me.Button137.Text = StringLookup.ac(-351162761)
        Me.Button137.UseVisualStyleBackColor = True
        '
        'Button138
        '
        Me.Button138.Location = New System.Drawing.Point(255, 211)
        Me.Button138.Name = "Button138"
        Me.Button138.Size = New System.Drawing.Size(80, 23)
        Me.Button138.TabIndex = 35
        Me.Button138.Text = StringLookup.ac(-351162439)
        Me.Button138.UseVisualStyleBackColor = True
        '
        'Button139
        '
        Me.Button139.Location = New System.Drawing.Point(3, 237)
        Me.Button139.Name = "Button139"
        Me.Button139.Size = New System.Drawing.Size(80, 23)
        Me.Button139.TabIndex = 36
        Me.Button139.Text = StringLookup.ac(-351162392)
        Me.Button139.UseVisualStyleBackColor = True
        '
        'Button140
        '
        Me.Button140.Location = New System.Drawing.Point(87, 237)
        Me.Button140.Name = "Button140"
        Me.Button140.Size = New System.Drawing.Size(80, 23)
        Me.Button140.TabIndex = 37
        Me.Button140.Text = StringLookup.ac(-351162622)
        Me.Button140.UseVisualStyleBackColor = True
        '
        'Button141
        '
        Me.Button141.Location = New System.Drawing.Point(171, 237)
        Me.Button141.Name = "Button141"
        Me.Button141.Size = New System.Drawing.Size(80, 23)
        Me.Button141.TabIndex = 38
        Me.Button141.Text = StringLookup.ac(-351162545)
        Me.Button141.UseVisualStyleBackColor = True
        '
        'Panel012
        '
        Me.Panel012.Controls.Add(Me.Button142)
        Me.Panel012.Controls.Add(Me.Button143)
        Me.Panel012.Controls.Add(Me.Button144)
        Me.Panel012.Controls.Add(Me.Button145)
        Me.Panel012.Controls.Add(Me.Button146)
        Me.Panel012.Controls.Add(Me.Button147)
        Me.Panel012.Controls.Add(Me.Button148)
        Me.Panel012.Controls.Add(Me.Button149)
        Me.Panel012.Controls.Add(Me.Button150)
        Me.Panel012.Controls.Add(Me.Button151)
        Me.Panel012.Controls.Add(Me.Button152)
        Me.Panel012.Controls.Add(Me.Button153)
        Me.Panel012.Controls.Add(Me.Button154)
        Me.Panel012.Controls.Add(Me.Button155)
        Me.Panel012.Controls.Add(Me.Button156)
        Me.Panel012.Controls.Add(Me.Button157)
        Me.Panel012.Controls.Add(Me.Button158)
        Me.Panel012.Controls.Add(Me.Button159)
        Me.Panel012.Controls.Add(Me.Button160)
        Me.Panel012.Controls.Add(Me.Button161)
        Me.Panel012.Controls.Add(Me.Button162)
        Me.Panel012.Controls.Add(Me.Button163)
        Me.Panel012.Controls.Add(Me.Button164)
        Me.Panel012.Controls.Add(Me.Button165)
        Me.Panel012.Controls.Add(Me.Button166)
        Me.Panel012.Controls.Add(Me.Button167)
        Me.Panel012.Controls.Add(Me.Button168)
        Me.Panel012.Controls.Add(Me.Button169)
        Me.Panel012.Controls.Add(Me.Button170)
        Me.Panel012.Controls.Add(Me.Button171)
        Me.Panel012.Controls.Add(Me.Button172)
        Me.Panel012.Controls.Add(Me.Button173)
        Me.Panel012.Controls.Add(Me.Button174)
        Me.Panel012.Controls.Add(Me.Button175)
        Me.Panel012.Controls.Add(Me.Button176)
        Me.Panel012.Location = New System.Drawing.Point(490, 30)
        Me.Panel012.Name = "Panel012"
        Me.Panel012.Size = New System.Drawing.Size(340, 290)
        Me.Panel012.TabIndex = 17
        '
        'Button142
        '
        Me.Button142.Location = New System.Drawing.Point(3, 3)
        Me.Button142.Name = "Button142"
        Me.Button142.Size = New System.Drawing.Size(80, 23)
        Me.Button142.TabIndex = 0
        Me.Button142.Text = StringLookup.GetString(-351163139)
        Me.Button142.UseVisualStyleBackColor = True
        '
        'Button143
        '
        Me.Button143.Location = New System.Drawing.Point(87, 3)
        Me.Button143.Name = "Button143"
        Me.Button143.Size = New System.Drawing.Size(80, 23)
        Me.Button143.TabIndex = 1
        Me.Button143.Text = StringLookup.GetString(-351163350)
        Me.Button143.UseVisualStyleBackColor = True
        '
        'Button144
        '
        Me.Button144.Location = New System.Drawing.Point(171, 3)
        Me.Button144.Name = "Button144"
        Me.Button144.Size = New System.Drawing.Size(80, 23)
        Me.Button144.TabIndex = 2
        Me.Button144.Text = StringLookup.GetString(-351163322)
        Me.Button144.UseVisualStyleBackColor = True
        '
        'Button145
        '
        Me.Button145.Location = New System.Drawing.Point(255, 3)
        Me.Button145.Name = "Button145"
        Me.Button145.Size = New System.Drawing.Size(80, 23)
        Me.Button145.TabIndex = 3
        Me.Button145.Text = StringLookup.GetString(-351162907)
        Me.Button145.UseVisualStyleBackColor = True
        '
        'Button146
        '
        Me.Button146.Location = New System.Drawing.Point(3, 29)
        Me.Button146.Name = "Button146"
        Me.Button146.Size = New System.Drawing.Size(80, 23)
        Me.Button146.TabIndex = 4
        Me.Button146.Text = StringLookup.GetString(-351163122)
        Me.Button146.UseVisualStyleBackColor = True
        '
        'Button147
        '
        Me.Button147.Location = New System.Drawing.Point(87, 29)
        Me.Button147.Name = "Button147"
        Me.Button147.Size = New System.Drawing.Size(80, 23)
        Me.Button147.TabIndex = 5
        Me.Button147.Text = StringLookup.GetString(-351161685)
        Me.Button147.UseVisualStyleBackColor = True
        '
        'Button148
        '
        Me.Button148.Location = New System.Drawing.Point(171, 29)
        Me.Button148.Name = "Button148"
        Me.Button148.Size = New System.Drawing.Size(80, 23)
        Me.Button148.TabIndex = 6
        Me.Button148.Text = StringLookup.GetString(-351161655)
        Me.Button148.UseVisualStyleBackColor = True
        '
        'Button149
        '
        Me.Button149.Location = New System.Drawing.Point(255, 29)
        Me.Button149.Name = "Button149"
        Me.Button149.Size = New System.Drawing.Size(80, 23)
        Me.Button149.TabIndex = 7
        Me.Button149.Text = StringLookup.GetString(-351161754)
        Me.Button149.UseVisualStyleBackColor = True
        '
        'Button150
        '
        Me.Button150.Location = New System.Drawing.Point(3, 55)
        Me.Button150.Name = "Button150"
        Me.Button150.Size = New System.Drawing.Size(80, 23)
        Me.Button150.TabIndex = 8
        Me.Button150.Text = StringLookup.GetString(-351161467)
        Me.Button150.UseVisualStyleBackColor = True
        '
        'Button151
        '
        Me.Button151.Location = New System.Drawing.Point(87, 55)
        Me.Button151.Name = "Button151"
        Me.Button151.Size = New System.Drawing.Size(80, 23)
        Me.Button151.TabIndex = 9
        Me.Button151.Text = StringLookup.GetString(-351161562)
        Me.Button151.UseVisualStyleBackColor = True
        '
        'Button152
        '
        Me.Button152.Location = New System.Drawing.Point(171, 55)
        Me.Button152.Name = "Button152"
        Me.Button152.Size = New System.Drawing.Size(80, 23)
        Me.Button152.TabIndex = 10
        Me.Button152.Text = StringLookup.GetString(-351162189)
        Me.Button152.UseVisualStyleBackColor = True
        '
        'Button153
        '
        Me.Button153.Location = New System.Drawing.Point(255, 55)
        Me.Button153.Name = "Button153"
        Me.Button153.Size = New System.Drawing.Size(80, 23)
        Me.Button153.TabIndex = 11
        Me.Button153.Text = StringLookup.GetString(-351162157)
        Me.Button153.UseVisualStyleBackColor = True
        '
        'Button154
        '
        Me.Button154.Location = New System.Drawing.Point(3, 81)
        Me.Button154.Name = "Button154"
        Me.Button154.Size = New System.Drawing.Size(80, 23)
        Me.Button154.TabIndex = 12
        Me.Button154.Text = StringLookup.GetString(-351162253)
        Me.Button154.UseVisualStyleBackColor = True
        '
        'Button155
        '
        Me.Button155.Location = New System.Drawing.Point(87, 81)
        Me.Button155.Name = "Button155"
        Me.Button155.Size = New System.Drawing.Size(80, 23)
        Me.Button155.TabIndex = 13
        Me.Button155.Text = StringLookup.GetString(-351161963)
        Me.Button155.UseVisualStyleBackColor = True
        '
        'Button156
        '
        Me.Button156.Location = New System.Drawing.Point(171, 81)
        Me.Button156.Name = "Button156"
        Me.Button156.Size = New System.Drawing.Size(80, 23)
        Me.Button156.TabIndex = 14
        Me.Button156.Text = StringLookup.GetString(-351162056)
        Me.Button156.UseVisualStyleBackColor = True
        '
        'Button157
        '
        Me.Button157.Location = New System.Drawing.Point(255, 81)
        Me.Button157.Name = "Button157"
        Me.Button157.Size = New System.Drawing.Size(80, 23)
        Me.Button157.TabIndex = 15
        Me.Button157.Text = StringLookup.GetString(-351162019)
        Me.Button157.UseVisualStyleBackColor = True
        '
        'Button158
        '
        Me.Button158.Location = New System.Drawing.Point(3, 107)
        Me.Button158.Name = "Button158"
        Me.Button158.Size = New System.Drawing.Size(80, 23)
        Me.Button158.TabIndex = 16
        Me.Button158.Text = StringLookup.GetString(-351160593)
        Me.Button158.UseVisualStyleBackColor = True
        '
        'Button159
        '
        Me.Button159.Location = New System.Drawing.Point(87, 107)
        Me.Button159.Name = "Button159"
        Me.Button159.Size = New System.Drawing.Size(80, 23)
        Me.Button159.TabIndex = 17
        Me.Button159.Text = StringLookup.GetString(-351160717)
        Me.Button159.UseVisualStyleBackColor = True
        '
        'Button160
        '
        Me.Button160.Location = New System.Drawing.Point(171, 107)
        Me.Button160.Name = "Button160"
        Me.Button160.Size = New System.Drawing.Size(80, 23)
        Me.Button160.TabIndex = 18
        Me.Button160.Text = StringLookup.GetString(-351160425)
        Me.Button160.UseVisualStyleBackColor = True
        '
        'Button161
        '
        Me.Button161.Location = New System.Drawing.Point(255, 107)
        Me.Button161.Name = "Button161"
        Me.Button161.Size = New System.Drawing.Size(80, 23)
        Me.Button161.TabIndex = 19
        Me.Button161.Text = StringLookup.GetString(-351160521)
        Me.Button161.UseVisualStyleBackColor = True
        '
        'Button162
        '
        Me.Button162.Location = New System.Drawing.Point(3, 133)
        Me.Button162.Name = "Button162"
        Me.Button162.Size = New System.Drawing.Size(80, 23)
        Me.Button162.TabIndex = 20
        Me.Button162.Text = StringLookup.GetString(-351160460)
        Me.Button162.UseVisualStyleBackColor = True
        '
        'Button163
        '
        Me.Button163.Location = New System.Drawing.Point(87, 133)
        Me.Button163.Name = "Button163"
        Me.Button163.Size = New System.Drawing.Size(80, 23)
        Me.Button163.TabIndex = 21
        Me.Button163.Text = StringLookup.GetString(-351160503)
        Me.Button163.UseVisualStyleBackColor = True
        '
        'Button164
        '
        Me.Button164.Location = New System.Drawing.Point(171, 133)
        Me.Button164.Name = "Button164"
        Me.Button164.Size = New System.Drawing.Size(80, 23)
        Me.Button164.TabIndex = 22
        Me.Button164.Text = StringLookup.GetString(-351161188)
        Me.Button164.UseVisualStyleBackColor = True
        '
        'Button165
        '
        Me.Button165.Location = New System.Drawing.Point(255, 133)
        Me.Button165.Name = "Button165"
        Me.Button165.Size = New System.Drawing.Size(80, 23)
        Me.Button165.TabIndex = 23
        Me.Button165.Text = StringLookup.GetString(-351161126)
        Me.Button165.UseVisualStyleBackColor = True
        '
        'Button166
        '
        Me.Button166.Location = New System.Drawing.Point(3, 159)
        Me.Button166.Name = "Button166"
        Me.Button166.Size = New System.Drawing.Size(80, 23)
        Me.Button166.TabIndex = 24
        Me.Button166.Text = StringLookup.GetString(-351161326)
        Me.Button166.UseVisualStyleBackColor = True
        '
        'Button167
        '
        Me.Button167.Location = New System.Drawing.Point(87, 159)
        Me.Button167.Name = "Button167"
        Me.Button167.Size = New System.Drawing.Size(80, 23)
        Me.Button167.TabIndex = 25
        Me.Button167.Text = StringLookup.GetString(-351161237)
        Me.Button167.UseVisualStyleBackColor = True
        '
        'Button168
        '
        Me.Button168.Location = New System.Drawing.Point(171, 159)
        Me.Button168.Name = "Button168"
        Me.Button168.Size = New System.Drawing.Size(80, 23)
        Me.Button168.TabIndex = 26
        Me.Button168.Text = StringLookup.GetString(-351161267)
        Me.Button168.UseVisualStyleBackColor = True
        '
        'Button169
        '
        Me.Button169.Location = New System.Drawing.Point(255, 159)
        Me.Button169.Name = "Button169"
        Me.Button169.Size = New System.Drawing.Size(80, 23)
        Me.Button169.TabIndex = 27
        Me.Button169.Text = StringLookup.GetString(-351160955)
        Me.Button169.UseVisualStyleBackColor = True
        '
        'Button170
        '
        Me.Button170.Location = New System.Drawing.Point(3, 185)
        Me.Button170.Name = "Button170"
        Me.Button170.Size = New System.Drawing.Size(80, 23)
        Me.Button170.TabIndex = 28
        Me.Button170.Text = StringLookup.GetString(-351160877)
        Me.Button170.UseVisualStyleBackColor = True
        '
        'Button171
        '
        Me.Button171.Location = New System.Drawing.Point(87, 185)
        Me.Button171.Name = "Button171"
        Me.Button171.Size = New System.Drawing.Size(80, 23)
        Me.Button171.TabIndex = 29
        Me.Button171.Text = StringLookup.GetString(-351161044)
        Me.Button171.UseVisualStyleBackColor = True
        '
        'Button172
        '
        Me.Button172.Location = New System.Drawing.Point(171, 185)
        Me.Button172.Name = "Button172"
        Me.Button172.Size = New System.Drawing.Size(80, 23)
        Me.Button172.TabIndex = 30
        Me.Button172.Text = StringLookup.GetString(-351160975)
        Me.Button172.UseVisualStyleBackColor = True
        '
        'Button173
        '
        Me.Button173.Location = New System.Drawing.Point(255, 185)
        Me.Button173.Name = "Button173"
        Me.Button173.Size = New System.Drawing.Size(80, 23)
        Me.Button173.TabIndex = 31
        Me.Button173.Text = StringLookup.GetString(-351160996)
        Me.Button173.UseVisualStyleBackColor = True
        '
        'Button174
        '
        Me.Button174.Location = New System.Drawing.Point(3, 211)
        Me.Button174.Name = "Button174"
        Me.Button174.Size = New System.Drawing.Size(80, 23)
        Me.Button174.TabIndex = 32
        Me.Button174.Text = StringLookup.GetString(-351159646)
        Me.Button174.UseVisualStyleBackColor = True
        '
        'Button175
        '
        Me.Button175.Location = New System.Drawing.Point(87, 211)
        Me.Button175.Name = "Button175"
        Me.Button175.Size = New System.Drawing.Size(80, 23)
        Me.Button175.TabIndex = 33
        Me.Button175.Text = StringLookup.GetString(-351159668)
        Me.Button175.UseVisualStyleBackColor = True
        '
        'Button176
        '
        Me.Button176.Location = New System.Drawing.Point(171, 211)
        Me.Button176.Name = "Button176"
        Me.Button176.Size = New System.Drawing.Size(80, 23)
        Me.Button176.TabIndex = 34
        Me.Button176.Text = StringLookup.GetString(-351159606)
        Me.Button176.UseVisualStyleBackColor = True
        '
        'Panel03
        '
        Me.Panel03.Controls.Add(Me.AltPageLink)
        Me.Panel03.Controls.Add(Me.FirstPageLink)
        Me.Panel03.Controls.Add(Me.Button177)
        Me.Panel03.Controls.Add(Me.Button178)
        Me.Panel03.Controls.Add(Me.Button179)
        Me.Panel03.Controls.Add(Me.Button180)
        Me.Panel03.Controls.Add(Me.Button181)
        Me.Panel03.Controls.Add(Me.Button182)
        Me.Panel03.Controls.Add(Me.Button183)
        Me.Panel03.Controls.Add(Me.Button184)
        Me.Panel03.Controls.Add(Me.Button185)
        Me.Panel03.Controls.Add(Me.Button186)
        Me.Panel03.Controls.Add(Me.Button187)
        Me.Panel03.Controls.Add(Me.Button188)
        Me.Panel03.Controls.Add(Me.Button189)
        Me.Panel03.Controls.Add(Me.Button190)
        Me.Panel03.Controls.Add(Me.Button191)
        Me.Panel03.Location = New System.Drawing.Point(140, 30)
        Me.Panel03.Name = "Panel03"
        Me.Panel03.Size = New System.Drawing.Size(690, 290)
        Me.Panel03.TabIndex = 18
        '
        'AltPageLink
        '
        Me.AltPageLink.AutoSize = True
        Me.AltPageLink.Location = New System.Drawing.Point(3, 3)
        Me.AltPageLink.Name = "AltPageLink"
        Me.AltPageLink.Size = New System.Drawing.Size(84, 13)
        Me.AltPageLink.TabIndex = 0
        Me.AltPageLink.TabStop = True
        Me.AltPageLink.Text = "AltPageLink"
        '
        'FirstPageLink
        '
        Me.FirstPageLink.AutoSize = True
        Me.FirstPageLink.Location = New System.Drawing.Point(93, 3)
        Me.FirstPageLink.Name = "FirstPageLink"
        Me.FirstPageLink.Size = New System.Drawing.Size(90, 13)
        Me.FirstPageLink.TabIndex = 1
        Me.FirstPageLink.TabStop = True
        Me.FirstPageLink.Text = "FirstPageLink"
        '
        'Button177
        '
        Me.Button177.Location = New System.Drawing.Point(3, 22)
        Me.Button177.Name = "Button177"
        Me.Button177.Size = New System.Drawing.Size(80, 23)
        Me.Button177.TabIndex = 2
        Me.Button177.Text = StringLookup.GetString(-351159795)
        Me.Button177.UseVisualStyleBackColor = True
        '
        'Button178
        '
        Me.Button178.Location = New System.Drawing.Point(87, 22)
        Me.Button178.Name = "Button178"
        Me.Button178.Size = New System.Drawing.Size(80, 23)
        Me.Button178.TabIndex = 3
        Me.Button178.Text = StringLookup.GetString(-351159340)
        Me.Button178.UseVisualStyleBackColor = True
        '
        'Button179
        '
        Me.Button179.Location = New System.Drawing.Point(171, 22)
        Me.Button179.Name = "Button179"
        Me.Button179.Size = New System.Drawing.Size(80, 23)
        Me.Button179.TabIndex = 4
        Me.Button179.Text = StringLookup.GetString(-351160137)
        Me.Button179.UseVisualStyleBackColor = True
        '
        'Button180
        '
        Me.Button180.Location = New System.Drawing.Point(255, 22)
        Me.Button180.Name = "Button180"
        Me.Button180.Size = New System.Drawing.Size(80, 23)
        Me.Button180.TabIndex = 5
        Me.Button180.Text = StringLookup.GetString(-351160306)
        Me.Button180.UseVisualStyleBackColor = True
        '
        'Button181
        '
        Me.Button181.Location = New System.Drawing.Point(339, 22)
        Me.Button181.Name = "Button181"
        Me.Button181.Size = New System.Drawing.Size(80, 23)
        Me.Button181.TabIndex = 6
        Me.Button181.Text = StringLookup.GetString(-351159856)
        Me.Button181.UseVisualStyleBackColor = True
        '
        'Button182
        '
        Me.Button182.Location = New System.Drawing.Point(423, 22)
        Me.Button182.Name = "Button182"
        Me.Button182.Size = New System.Drawing.Size(80, 23)
        Me.Button182.TabIndex = 7
        Me.Button182.Text = StringLookup.GetString(-351158594)
        Me.Button182.UseVisualStyleBackColor = True
        '
        'Button183
        '
        Me.Button183.Location = New System.Drawing.Point(507, 22)
        Me.Button183.Name = "Button183"
        Me.Button183.Size = New System.Drawing.Size(80, 23)
        Me.Button183.TabIndex = 8
        Me.Button183.Text = StringLookup.GetString(-351158781)
        Me.Button183.UseVisualStyleBackColor = True
        '
        'Button184
        '
        Me.Button184.Location = New System.Drawing.Point(591, 22)
        Me.Button184.Name = "Button184"
        Me.Button184.Size = New System.Drawing.Size(80, 23)
        Me.Button184.TabIndex = 9
        Me.Button184.Text = StringLookup.GetString(-351158315)
        Me.Button184.UseVisualStyleBackColor = True
        '
        'Button185
        '
        Me.Button185.Location = New System.Drawing.Point(3, 48)
        Me.Button185.Name = "Button185"
        Me.Button185.Size = New System.Drawing.Size(80, 23)
        Me.Button185.TabIndex = 10
        Me.Button185.Text = StringLookup.GetString(-351159124)
        Me.Button185.UseVisualStyleBackColor = True
        '
        'Button186
        '
        Me.Button186.Location = New System.Drawing.Point(87, 48)
        Me.Button186.Name = "Button186"
        Me.Button186.Size = New System.Drawing.Size(80, 23)
        Me.Button186.TabIndex = 11
        Me.Button186.Text = StringLookup.GetString(-351159184)
        Me.Button186.UseVisualStyleBackColor = True
        '
        'Button187
        '
        Me.Button187.Location = New System.Drawing.Point(171, 48)
        Me.Button187.Name = "Button187"
        Me.Button187.Size = New System.Drawing.Size(80, 23)
        Me.Button187.TabIndex = 12
        Me.Button187.Text = StringLookup.GetString(-351158804)
        Me.Button187.UseVisualStyleBackColor = True
        '
        'Button188
        '
        Me.Button188.Location = New System.Drawing.Point(255, 48)
        Me.Button188.Name = "Button188"
        Me.Button188.Size = New System.Drawing.Size(80, 23)
        Me.Button188.TabIndex = 13
        Me.Button188.Text = StringLookup.ac(-351173979)
        Me.Button188.UseVisualStyleBackColor = True
        '
        'Button189
        '
        Me.Button189.Location = New System.Drawing.Point(339, 48)
        Me.Button189.Name = "Button189"
        Me.Button189.Size = New System.Drawing.Size(80, 23)
        Me.Button189.TabIndex = 14
        Me.Button189.Text = StringLookup.ac(-351173908)
        Me.Button189.UseVisualStyleBackColor = True
        '
        'Button190
        '
        Me.Button190.Location = New System.Drawing.Point(423, 48)
        Me.Button190.Name = "Button190"
        Me.Button190.Size = New System.Drawing.Size(80, 23)
        Me.Button190.TabIndex = 15
        Me.Button190.Text = StringLookup.ac(-351174104)
        Me.Button190.UseVisualStyleBackColor = True
        '
        'Button191
        '
        Me.Button191.Location = New System.Drawing.Point(507, 48)
        Me.Button191.Name = "Button191"
        Me.Button191.Size = New System.Drawing.Size(80, 23)
        Me.Button191.TabIndex = 16
        Me.Button191.Text = StringLookup.ac(-351174025)
        Me.Button191.UseVisualStyleBackColor = True
        '
        'Form4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(840, 330)
        Me.Controls.Add(Me.TextBox04)
        Me.Controls.Add(Me.TextBox02)
        Me.Controls.Add(Me.TextBox05)
        Me.Controls.Add(Me.TextBox03)
        Me.Controls.Add(Me.TextBox01)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.LinkLabel01)
        Me.Controls.Add(Me.LinkLabel02)
        Me.Controls.Add(Me.LinkLabel03)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.Panel01)
        Me.Controls.Add(Me.Panel022)
        Me.Controls.Add(Me.Panel04)
        Me.Controls.Add(Me.Panel012)
        Me.Controls.Add(Me.Panel03)
        Me.KeyPreview = True
        Me.Name = "Form4"
        Me.Text = StringLookup.ac(-351156700)
        Me.Panel01.ResumeLayout(False)
        Me.Panel01.PerformLayout()
        Me.Panel022.ResumeLayout(False)
        Me.Panel022.PerformLayout()
        Me.Panel04.ResumeLayout(False)
        Me.Panel04.PerformLayout()
        Me.Panel012.ResumeLayout(False)
        Me.Panel012.PerformLayout()
        Me.Panel03.ResumeLayout(False)
        Me.Panel03.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
        'Attachments
        AddHandler Me.TextBox01.TextChanged, AddressOf Me.RefreshInputState
        AddHandler Me.Button1.Click, AddressOf Me.ValidateAndProceed
        AddHandler Me.Button2.Click, AddressOf Me.OpenMainMenu
        AddHandler Me.Button3.Click, AddressOf Me.ShowInfoMessage
        AddHandler Me.Button4.Click, AddressOf Me.ShowHelpMessage
        AddHandler Me.LinkLabel01.LinkClicked, AddressOf Me.ShowHomeScreen
        AddHandler Me.LinkLabel02.LinkClicked, AddressOf Me.OpenSecondPanel
        AddHandler Me.LinkLabel03.LinkClicked, AddressOf Me.OpenFirstPanel
        AddHandler Me.LinkLabel1.LinkClicked, AddressOf Me.OpenWebsiteLink
        AddHandler Me.LinkLabel2.LinkClicked, AddressOf Me.OpenContactLink
        AddHandler Me.AltPageLink.LinkClicked, AddressOf Me.SwitchToAltPage
        AddHandler Me.FirstPageLink.LinkClicked, AddressOf Me.SwitchBackToPage
        AddHandler Me.Button5.Click, AddressOf Me.ShowTitleMessage
        AddHandler Me.Button6.Click, AddressOf Me.ShowReport01
        AddHandler Me.Button7.Click, AddressOf Me.ShowReport02
        AddHandler Me.Button8.Click, AddressOf Me.ShowReport03
        AddHandler Me.Button9.Click, AddressOf Me.ShowReport04
        AddHandler Me.Button10.Click, AddressOf Me.ShowReport05
        AddHandler Me.Button11.Click, AddressOf Me.ShowReport06
        AddHandler Me.Button12.Click, AddressOf Me.ShowReport07
        AddHandler Me.Button13.Click, AddressOf Me.ShowReport08
        AddHandler Me.Button14.Click, AddressOf Me.ShowReport09
        AddHandler Me.Button15.Click, AddressOf Me.ShowReport10
        AddHandler Me.Button16.Click, AddressOf Me.ShowReport11
        AddHandler Me.Button17.Click, AddressOf Me.ShowReport12
        AddHandler Me.Button18.Click, AddressOf Me.ShowReport13
        AddHandler Me.Button19.Click, AddressOf Me.ShowReport14
        AddHandler Me.Button20.Click, AddressOf Me.ShowReport15
        AddHandler Me.Button21.Click, AddressOf Me.ShowReport16
        AddHandler Me.Button22.Click, AddressOf Me.ShowReport17
        AddHandler Me.Button23.Click, AddressOf Me.ShowReport18
        AddHandler Me.Button24.Click, AddressOf Me.ShowReport19
        AddHandler Me.Button25.Click, AddressOf Me.ShowReport20
        AddHandler Me.Button26.Click, AddressOf Me.ShowReport21
        AddHandler Me.Button27.Click, AddressOf Me.ShowReport22
        AddHandler Me.Button28.Click, AddressOf Me.ShowReport23
        AddHandler Me.Button29.Click, AddressOf Me.ShowReport24
        AddHandler Me.Button30.Click, AddressOf Me.ShowReport25
        AddHandler Me.Button31.Click, AddressOf Me.ShowReport26
        AddHandler Me.Button32.Click, AddressOf Me.ShowReport27
        AddHandler Me.Button33.Click, AddressOf Me.ShowReport28
        AddHandler Me.Button34.Click, AddressOf Me.ShowReport29
        AddHandler Me.Button35.Click, AddressOf Me.ShowReport30
        AddHandler Me.Button36.Click, AddressOf Me.ShowReport31
        AddHandler Me.Button37.Click, AddressOf Me.ShowReport32
        AddHandler Me.Button38.Click, AddressOf Me.ShowReport33
        AddHandler Me.Button39.Click, AddressOf Me.ShowReport34
        AddHandler Me.Button40.Click, AddressOf Me.ShowReport35
        AddHandler Me.Button41.Click, AddressOf Me.ShowReport36
        AddHandler Me.Button42.Click, AddressOf Me.ShowReport37
        AddHandler Me.Button43.Click, AddressOf Me.ShowReport38
        AddHandler Me.Button44.Click, AddressOf Me.ShowReport39
        AddHandler Me.Button45.Click, AddressOf Me.ShowReport40
        AddHandler Me.Button46.Click, AddressOf Me.ShowReport41
        AddHandler Me.Button47.Click, AddressOf Me.ShowReport42
        AddHandler Me.Button48.Click, AddressOf Me.ShowReport43
        AddHandler Me.Button49.Click, AddressOf Me.ShowReport44
        AddHandler Me.Button50.Click, AddressOf Me.ShowReport45
        AddHandler Me.Button51.Click, AddressOf Me.ShowReport46
        AddHandler Me.Button52.Click, AddressOf Me.ShowReport47
        AddHandler Me.Button53.Click, AddressOf Me.ShowReport48
        AddHandler Me.Button54.Click, AddressOf Me.ShowReport49
        AddHandler Me.Button55.Click, AddressOf Me.ShowReport50
        AddHandler Me.Button56.Click, AddressOf Me.ShowReport51
        AddHandler Me.Button57.Click, AddressOf Me.ShowReport52
        AddHandler Me.Button58.Click, AddressOf Me.ShowReport53
        AddHandler Me.Button59.Click, AddressOf Me.ShowReport54
        AddHandler Me.Button60.Click, AddressOf Me.ShowReport55
        AddHandler Me.Button61.Click, AddressOf Me.ShowReport56
        AddHandler Me.Button62.Click, AddressOf Me.ShowReport57
        AddHandler Me.Button63.Click, AddressOf Me.ShowReport58
        AddHandler Me.Button64.Click, AddressOf Me.ShowReport59
        AddHandler Me.Button65.Click, AddressOf Me.ShowReport60
        AddHandler Me.Button66.Click, AddressOf Me.ShowReport61
        AddHandler Me.Button67.Click, AddressOf Me.ShowFirstSummary
        AddHandler Me.Button68.Click, AddressOf Me.ShowSecondSummary
        AddHandler Me.Button69.Click, AddressOf Me.ShowThirdSummary
        AddHandler Me.Button70.Click, AddressOf Me.ShowFourthSummary
        AddHandler Me.Button71.Click, AddressOf Me.ShowFifthSummary
        AddHandler Me.Button72.Click, AddressOf Me.ShowSixthSummary
        AddHandler Me.Button89.Click, AddressOf Me.ShowSeventhSummary
        AddHandler Me.Button90.Click, AddressOf Me.ShowEighthSummary
        AddHandler Me.Button91.Click, AddressOf Me.ShowNinthSummary
        AddHandler Me.Button112.Click, AddressOf Me.ShowTenthSummary
        AddHandler Me.Button113.Click, AddressOf Me.Button113_Click
        AddHandler Me.Button114.Click, AddressOf Me.Button114_Click
        AddHandler Me.Button115.Click, AddressOf Me.Button115_Click
        AddHandler Me.Button116.Click, AddressOf Me.Button116_Click
        AddHandler Me.Button117.Click, AddressOf Me.Button117_Click
        AddHandler Me.Button118.Click, AddressOf Me.Button118_Click
        AddHandler Me.Button119.Click, AddressOf Me.ShowCodeReport01
        AddHandler Me.Button120.Click, AddressOf Me.ShowCodeReport02
        AddHandler Me.Button121.Click, AddressOf Me.ShowCodeReport03
        AddHandler Me.Button122.Click, AddressOf Me.ShowCodeReport04
        AddHandler Me.Button123.Click, AddressOf Me.ShowCodeReport05
        AddHandler Me.Button124.Click, AddressOf Me.ShowCodeReport06
        AddHandler Me.Button125.Click, AddressOf Me.ShowCodeReport07
        AddHandler Me.Button126.Click, AddressOf Me.ShowCodeReport08
        AddHandler Me.Button127.Click, AddressOf Me.ShowCodeReport09
        AddHandler Me.Button128.Click, AddressOf Me.ShowCodeReport10
        AddHandler Me.Button129.Click, AddressOf Me.ShowCodeReport11
        AddHandler Me.Button130.Click, AddressOf Me.ShowCodeReport12
        AddHandler Me.Button131.Click, AddressOf Me.ShowCodeReport13
        AddHandler Me.Button132.Click, AddressOf Me.ShowCodeReport14
        AddHandler Me.Button133.Click, AddressOf Me.ShowCodeReport15
        AddHandler Me.Button134.Click, AddressOf Me.ShowCodeReport16
        AddHandler Me.Button135.Click, AddressOf Me.ShowCodeReport17
        AddHandler Me.Button136.Click, AddressOf Me.ShowCodeReport18
        AddHandler Me.Button137.Click, AddressOf Me.ShowCodeReport19
        AddHandler Me.Button138.Click, AddressOf Me.ShowCodeReport20
        AddHandler Me.Button139.Click, AddressOf Me.ShowCodeReport21
        AddHandler Me.Button140.Click, AddressOf Me.ShowCodeReport22
        AddHandler Me.Button141.Click, AddressOf Me.ShowCodeReport23
        AddHandler Me.Button142.Click, AddressOf Me.ShowHeaderMessage
        AddHandler Me.Button143.Click, AddressOf Me.ShowHeaderNotice
        AddHandler Me.Button144.Click, AddressOf Me.ShowHeaderAlert
        AddHandler Me.Button145.Click, AddressOf Me.ShowHeaderWarning
        AddHandler Me.Button146.Click, AddressOf Me.ShowHeaderInfo
        AddHandler Me.Button147.Click, AddressOf Me.ShowHeaderStatus
        AddHandler Me.Button148.Click, AddressOf Me.ShowHeaderReport
        AddHandler Me.Button149.Click, AddressOf Me.ShowExtendedHeaderMessage
        AddHandler Me.Button150.Click, AddressOf Me.ShowExtendedNotice
        AddHandler Me.Button151.Click, AddressOf Me.ShowExtendedAlert
        AddHandler Me.Button152.Click, AddressOf Me.ShowExtendedWarning
        AddHandler Me.Button153.Click, AddressOf Me.ShowExtendedInfo
        AddHandler Me.Button154.Click, AddressOf Me.ShowExtendedStatus
        AddHandler Me.Button155.Click, AddressOf Me.ShowExtendedReport
        AddHandler Me.Button156.Click, AddressOf Me.ShowExtendedSummary
        AddHandler Me.Button157.Click, AddressOf Me.ShowExtendedDetails
        AddHandler Me.Button158.Click, AddressOf Me.ShowAlternateExtended
        AddHandler Me.Button159.Click, AddressOf Me.ShowAlternateNotice
        AddHandler Me.Button160.Click, AddressOf Me.ShowAlternateInfo
        AddHandler Me.Button161.Click, AddressOf Me.ShowNameMessage
        AddHandler Me.Button162.Click, AddressOf Me.ShowNameExtendedMessage
        AddHandler Me.Button163.Click, AddressOf Me.ShowPrefixMessage
        AddHandler Me.Button164.Click, AddressOf Me.ShowPrefixAlert
        AddHandler Me.Button165.Click, AddressOf Me.ShowPrefixExtended
        AddHandler Me.Button166.Click, AddressOf Me.ShowPrefixWarning
        AddHandler Me.Button167.Click, AddressOf Me.ShowPrefixInfo
        AddHandler Me.Button168.Click, AddressOf Me.ShowPrefixNotice
        AddHandler Me.Button169.Click, AddressOf Me.ShowPrefixSummary
        AddHandler Me.Button170.Click, AddressOf Me.ShowPrefixConcatenated
        AddHandler Me.Button171.Click, AddressOf Me.ShowSuffixMessage
        AddHandler Me.Button172.Click, AddressOf Me.ShowSuffixAlert
        AddHandler Me.Button173.Click, AddressOf Me.ShowSuffixNotice
        AddHandler Me.Button174.Click, AddressOf Me.ShowSuffixInfo
        AddHandler Me.Button175.Click, AddressOf Me.ShowSuffixWarning
        AddHandler Me.Button176.Click, AddressOf Me.ShowSuffixStatus
        AddHandler Me.Button177.Click, AddressOf Me.ShowModeMessage
        AddHandler Me.Button178.Click, AddressOf Me.ShowModeNotice
        AddHandler Me.Button179.Click, AddressOf Me.ShowModeAlert
        AddHandler Me.Button180.Click, AddressOf Me.ShowModeWarning
        AddHandler Me.Button181.Click, AddressOf Me.ShowModeInfo
        AddHandler Me.Button182.Click, AddressOf Me.ShowModeStatus
        AddHandler Me.Button183.Click, AddressOf Me.ShowAltModeMessage
        AddHandler Me.Button184.Click, AddressOf Me.ShowAltModeNotice
        AddHandler Me.Button185.Click, AddressOf Me.ShowAltModeAlert
        AddHandler Me.Button186.Click, AddressOf Me.ShowAltModeWarning
        AddHandler Me.Button187.Click, AddressOf Me.ShowAltModeInfo
        AddHandler Me.Button188.Click, AddressOf Me.ShowSummaryMessage
        AddHandler Me.Button189.Click, AddressOf Me.ShowDetailMessage
        AddHandler Me.Button190.Click, AddressOf Me.ShowCodeMessage
        AddHandler Me.Button191.Click, AddressOf Me.ShowCategoryMessage
    End Sub

    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Button72 As System.Windows.Forms.Button
    Friend WithEvents Button44 As System.Windows.Forms.Button
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents Button45 As System.Windows.Forms.Button
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Button39 As System.Windows.Forms.Button
    Friend WithEvents Button43 As System.Windows.Forms.Button
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Button40 As System.Windows.Forms.Button
    Friend WithEvents Button46 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button41 As System.Windows.Forms.Button
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Button71 As System.Windows.Forms.Button
    Friend WithEvents Button42 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Button47 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Button48 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
End Class
