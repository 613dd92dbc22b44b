Partial Class Form3
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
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
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel
        Me.linkLabel4 = New System.Windows.Forms.LinkLabel
        Me.linkLabel5 = New System.Windows.Forms.LinkLabel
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
        Me.Button36 = New System.Windows.Forms.Button
        Me.Button37 = New System.Windows.Forms.Button
        Me.Button38 = New System.Windows.Forms.Button
        Me.Panel02 = New System.Windows.Forms.Panel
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
        Me.SectionTwentyNineButton = New System.Windows.Forms.Button
        Me.Button67 = New System.Windows.Forms.Button
        Me.Button68 = New System.Windows.Forms.Button
        Me.Button69 = New System.Windows.Forms.Button
        Me.Button70 = New System.Windows.Forms.Button
        Me.Button71 = New System.Windows.Forms.Button
        Me.Panel12 = New System.Windows.Forms.Panel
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
        Me.Panel2 = New System.Windows.Forms.Panel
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
        Me.button154 = New System.Windows.Forms.Button
        Me.button155 = New System.Windows.Forms.Button
        Me.button156 = New System.Windows.Forms.Button
        Me.button157 = New System.Windows.Forms.Button
        Me.button158 = New System.Windows.Forms.Button
        Me.button159 = New System.Windows.Forms.Button
        Me.button160 = New System.Windows.Forms.Button
        Me.button161 = New System.Windows.Forms.Button
        Me.button162 = New System.Windows.Forms.Button
        Me.button163 = New System.Windows.Forms.Button
        Me.button164 = New System.Windows.Forms.Button
        Me.button165 = New System.Windows.Forms.Button
        Me.button166 = New System.Windows.Forms.Button
        Me.button167 = New System.Windows.Forms.Button
        Me.button168 = New System.Windows.Forms.Button
        Me.button169 = New System.Windows.Forms.Button
        Me.button170 = New System.Windows.Forms.Button
        Me.button171 = New System.Windows.Forms.Button
        Me.button172 = New System.Windows.Forms.Button
        Me.button173 = New System.Windows.Forms.Button
        Me.button174 = New System.Windows.Forms.Button
        Me.button175 = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.ModeALink = New System.Windows.Forms.LinkLabel
        Me.ModeBLink = New System.Windows.Forms.LinkLabel
        Me.button176 = New System.Windows.Forms.Button
        Me.button177 = New System.Windows.Forms.Button
        Me.button178 = New System.Windows.Forms.Button
        Me.button179 = New System.Windows.Forms.Button
        Me.button180 = New System.Windows.Forms.Button
        Me.button181 = New System.Windows.Forms.Button
        Me.button182 = New System.Windows.Forms.Button
        Me.button183 = New System.Windows.Forms.Button
        Me.Button184 = New System.Windows.Forms.Button
        Me.button185 = New System.Windows.Forms.Button
        Me.Button186 = New System.Windows.Forms.Button
        Me.button187 = New System.Windows.Forms.Button
        Me.Button188 = New System.Windows.Forms.Button
        Me.button189 = New System.Windows.Forms.Button
        Me.Button190 = New System.Windows.Forms.Button
        Me.Panel01.SuspendLayout()
        Me.Panel02.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBox04
        '
        Me.TextBox04.Location = New System.Drawing.Point(12, 12)
        Me.TextBox04.Name = "TextBox04"
        Me.TextBox04.Size = New System.Drawing.Size(120, 20)
        Me.TextBox04.TabIndex = 0
        '
        'TextBox02
        '
        Me.TextBox02.Location = New System.Drawing.Point(12, 38)
        Me.TextBox02.Name = "TextBox02"
        Me.TextBox02.Size = New System.Drawing.Size(120, 20)
        Me.TextBox02.TabIndex = 1
        '
        'TextBox05
        '
        Me.TextBox05.Location = New System.Drawing.Point(12, 64)
        Me.TextBox05.Name = "TextBox05"
        Me.TextBox05.Size = New System.Drawing.Size(120, 20)
        Me.TextBox05.TabIndex = 2
        '
        'TextBox03
        '
        Me.TextBox03.Location = New System.Drawing.Point(12, 90)
        Me.TextBox03.Name = "TextBox03"
        Me.TextBox03.Size = New System.Drawing.Size(120, 20)
        Me.TextBox03.TabIndex = 3
        '
        'TextBox01
        '
        Me.TextBox01.Location = New System.Drawing.Point(12, 116)
        Me.TextBox01.Name = "TextBox01"
        Me.TextBox01.Size = New System.Drawing.Size(120, 20)
        Me.TextBox01.TabIndex = 4
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 148)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(120, 23)
        Me.Button1.TabIndex = 5
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(12, 177)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(120, 23)
        Me.Button2.TabIndex = 6
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(12, 206)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(120, 23)
        Me.Button3.TabIndex = 7
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(12, 235)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(120, 23)
        Me.Button4.TabIndex = 8
        Me.Button4.UseVisualStyleBackColor = True
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(12, 270)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(78, 13)
        Me.LinkLabel1.TabIndex = 9
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "LinkLabel1"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(12, 292)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(78, 13)
        Me.LinkLabel2.TabIndex = 10
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "LinkLabel2"
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.Location = New System.Drawing.Point(12, 314)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(78, 13)
        Me.LinkLabel3.TabIndex = 11
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "LinkLabel3"
        '
        'linkLabel4
        '
        Me.linkLabel4.AutoSize = True
        Me.linkLabel4.Location = New System.Drawing.Point(12, 346)
        Me.linkLabel4.Name = "linkLabel4"
        Me.linkLabel4.Size = New System.Drawing.Size(60, 13)
        Me.linkLabel4.TabIndex = 12
        Me.linkLabel4.TabStop = True
        Me.linkLabel4.Text = "linkLabel4"
        '
        'linkLabel5
        '
        Me.linkLabel5.AutoSize = True
        Me.linkLabel5.Location = New System.Drawing.Point(12, 368)
        Me.linkLabel5.Name = "linkLabel5"
        Me.linkLabel5.Size = New System.Drawing.Size(60, 13)
        Me.linkLabel5.TabIndex = 13
        Me.linkLabel5.TabStop = True
        Me.linkLabel5.Text = "linkLabel5"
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
        Me.Panel01.Controls.Add(Me.Button36)
        Me.Panel01.Controls.Add(Me.Button37)
        Me.Panel01.Controls.Add(Me.Button38)
        Me.Panel01.Location = New System.Drawing.Point(150, 12)
        Me.Panel01.Name = "Panel01"
        Me.Panel01.Size = New System.Drawing.Size(320, 470)
        Me.Panel01.TabIndex = 14
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(6, 6)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(150, 23)
        Me.Button5.TabIndex = 0
        Me.Button5.Text = StringLookup.GetString(-351152183)
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(164, 6)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(150, 23)
        Me.Button6.TabIndex = 1
        Me.Button6.Text = StringLookup.GetString(-351152265)
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(6, 33)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(150, 23)
        Me.Button7.TabIndex = 2
        Me.Button7.Text = StringLookup.GetString(-351152979)
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(164, 33)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(150, 23)
        Me.Button8.TabIndex = 3
        Me.Button8.Text = StringLookup.GetString(-351152933)
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(6, 60)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(150, 23)
        Me.Button9.TabIndex = 4
        Me.Button9.Text = StringLookup.GetString(-351153140)
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(164, 60)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(150, 23)
        Me.Button10.TabIndex = 5
        Me.Button10.Text = StringLookup.GetString(-351152727)
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(6, 87)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(150, 23)
        Me.Button11.TabIndex = 6
        Me.Button11.Text = StringLookup.GetString(-351152679)
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(164, 87)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(150, 23)
        Me.Button12.TabIndex = 7
        Me.Button12.Text = StringLookup.GetString(-351152887)
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(6, 114)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(150, 23)
        Me.Button13.TabIndex = 8
        Me.Button13.Text = StringLookup.GetString(-351151430)
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(164, 114)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(150, 23)
        Me.Button14.TabIndex = 9
        Me.Button14.Text = StringLookup.GetString(-351151380)
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(6, 141)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(150, 23)
        Me.Button15.TabIndex = 10
        Me.Button15.Text = StringLookup.GetString(-351151616)
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(164, 141)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(150, 23)
        Me.Button16.TabIndex = 11
        Me.Button16.Text = StringLookup.GetString(-351151199)
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(6, 168)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(150, 23)
        Me.Button17.TabIndex = 12
        Me.Button17.Text = StringLookup.GetString(-351151148)
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(164, 168)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(150, 23)
        Me.Button18.TabIndex = 13
        Me.Button18.Text = StringLookup.GetString(-351151353)
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.Location = New System.Drawing.Point(6, 195)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(150, 23)
        Me.Button19.TabIndex = 14
        Me.Button19.Text = StringLookup.GetString(-351151943)
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(164, 195)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(150, 23)
        Me.Button20.TabIndex = 15
        Me.Button20.Text = StringLookup.GetString(-351151915)
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(6, 222)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(150, 23)
        Me.Button21.TabIndex = 16
        Me.Button21.Text = StringLookup.GetString(-351152013)
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Button22
        '
        Me.Button22.Location = New System.Drawing.Point(164, 222)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(150, 23)
        Me.Button22.TabIndex = 17
        Me.Button22.Text = StringLookup.GetString(-351151714)
        Me.Button22.UseVisualStyleBackColor = True
        '
        'Button23
        '
        Me.Button23.Location = New System.Drawing.Point(6, 249)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(150, 23)
        Me.Button23.TabIndex = 18
        Me.Button23.Text = StringLookup.GetString(-351151813)
        Me.Button23.UseVisualStyleBackColor = True
        '
        'Button24
        '
        Me.Button24.Location = New System.Drawing.Point(164, 249)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(150, 23)
        Me.Button24.TabIndex = 19
        Me.Button24.Text = StringLookup.GetString(-351151784)
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Button25
        '
        Me.Button25.Location = New System.Drawing.Point(6, 276)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(150, 23)
        Me.Button25.TabIndex = 20
        Me.Button25.Text = StringLookup.GetString(-351164506)
        Me.Button25.UseVisualStyleBackColor = True
        '
        'Button26
        '
        Me.Button26.Location = New System.Drawing.Point(164, 276)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(150, 23)
        Me.Button26.TabIndex = 21
        Me.Button26.Text = StringLookup.GetString(-351164435)
        Me.Button26.UseVisualStyleBackColor = True
        '
        'Button27
        '
        Me.Button27.Location = New System.Drawing.Point(6, 303)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(150, 23)
        Me.Button27.TabIndex = 22
        Me.Button27.Text = StringLookup.GetString(-351164650)
        Me.Button27.UseVisualStyleBackColor = True
        '
        'Button28
        '
        Me.Button28.Location = New System.Drawing.Point(164, 303)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(150, 23)
        Me.Button28.TabIndex = 23
        Me.Button28.Text = StringLookup.GetString(-351164596)
        Me.Button28.UseVisualStyleBackColor = True
        '
        'Button29
        '
        Me.Button29.Location = New System.Drawing.Point(6, 330)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(150, 23)
        Me.Button29.TabIndex = 24
        Me.Button29.Text = StringLookup.GetString(-351165196)
        Me.Button29.UseVisualStyleBackColor = True
        '
        'Button30
        '
        Me.Button30.Location = New System.Drawing.Point(164, 330)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(150, 23)
        Me.Button30.TabIndex = 25
        Me.Button30.Text = StringLookup.GetString(-351165380)
        Me.Button30.UseVisualStyleBackColor = True
        '
        'Button31
        '
        Me.Button31.Location = New System.Drawing.Point(6, 357)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(150, 23)
        Me.Button31.TabIndex = 26
        Me.Button31.Text = StringLookup.GetString(-351165339)
        Me.Button31.UseVisualStyleBackColor = True
        '
        'Button32
        '
        Me.Button32.Location = New System.Drawing.Point(164, 357)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(150, 23)
        Me.Button32.TabIndex = 27
        Me.Button32.Text = StringLookup.GetString(-351165034)
        Me.Button32.UseVisualStyleBackColor = True
        '
        'Button33
        '
        Me.Button33.Location = New System.Drawing.Point(6, 384)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(150, 23)
        Me.Button33.TabIndex = 28
        Me.Button33.Text = StringLookup.GetString(-351164983)
        Me.Button33.UseVisualStyleBackColor = True
        '
        'Button34
        '
        Me.Button34.Location = New System.Drawing.Point(164, 384)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(150, 23)
        Me.Button34.TabIndex = 29
        Me.Button34.Text = StringLookup.GetString(-351165079)
        Me.Button34.UseVisualStyleBackColor = True
        '
        'Button35
        '
        Me.Button35.Location = New System.Drawing.Point(6, 411)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(150, 23)
        Me.Button35.TabIndex = 30
        Me.Button35.Text = StringLookup.GetString(-351163749)
        Me.Button35.UseVisualStyleBackColor = True
        '
        'Button36
        '
        Me.Button36.Location = New System.Drawing.Point(164, 411)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(150, 23)
        Me.Button36.TabIndex = 31
        Me.Button36.Text = StringLookup.GetString(-351163699)
        Me.Button36.UseVisualStyleBackColor = True
        '
        'Button37
        '
        Me.Button37.Location = New System.Drawing.Point(6, 438)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(150, 23)
        Me.Button37.TabIndex = 32
        Me.Button37.Text = StringLookup.GetString(-351163808)
        Me.Button37.UseVisualStyleBackColor = True
        '
        'Button38
        '
        Me.Button38.Location = New System.Drawing.Point(164, 438)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(150, 23)
        Me.Button38.TabIndex = 33
        Me.Button38.Text = StringLookup.GetString(-351163478)
        Me.Button38.UseVisualStyleBackColor = True
        '
        'Panel02
        '
        Me.Panel02.Controls.Add(Me.Button39)
        Me.Panel02.Controls.Add(Me.Button40)
        Me.Panel02.Controls.Add(Me.Button41)
        Me.Panel02.Controls.Add(Me.Button42)
        Me.Panel02.Controls.Add(Me.Button43)
        Me.Panel02.Controls.Add(Me.Button44)
        Me.Panel02.Controls.Add(Me.Button45)
        Me.Panel02.Controls.Add(Me.Button46)
        Me.Panel02.Controls.Add(Me.Button47)
        Me.Panel02.Controls.Add(Me.Button48)
        Me.Panel02.Controls.Add(Me.Button49)
        Me.Panel02.Controls.Add(Me.Button50)
        Me.Panel02.Controls.Add(Me.Button51)
        Me.Panel02.Controls.Add(Me.Button52)
        Me.Panel02.Controls.Add(Me.Button53)
        Me.Panel02.Controls.Add(Me.Button54)
        Me.Panel02.Controls.Add(Me.Button55)
        Me.Panel02.Controls.Add(Me.Button56)
        Me.Panel02.Controls.Add(Me.Button57)
        Me.Panel02.Controls.Add(Me.Button58)
        Me.Panel02.Controls.Add(Me.Button59)
        Me.Panel02.Controls.Add(Me.Button60)
        Me.Panel02.Controls.Add(Me.Button61)
        Me.Panel02.Controls.Add(Me.Button62)
        Me.Panel02.Controls.Add(Me.Button63)
        Me.Panel02.Controls.Add(Me.Button64)
        Me.Panel02.Controls.Add(Me.Button65)
        Me.Panel02.Controls.Add(Me.Button66)
        Me.Panel02.Controls.Add(Me.SectionTwentyNineButton)
        Me.Panel02.Controls.Add(Me.Button67)
        Me.Panel02.Controls.Add(Me.Button68)
        Me.Panel02.Controls.Add(Me.Button69)
        Me.Panel02.Controls.Add(Me.Button70)
        Me.Panel02.Controls.Add(Me.Button71)
        Me.Panel02.Location = New System.Drawing.Point(480, 12)
        Me.Panel02.Name = "Panel02"
        Me.Panel02.Size = New System.Drawing.Size(320, 470)
        Me.Panel02.TabIndex = 15
        '
        'Button39
        '
        Me.Button39.Location = New System.Drawing.Point(6, 6)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(150, 23)
        Me.Button39.TabIndex = 0
        Me.Button39.Text = StringLookup.GetString(-351156196)
        Me.Button39.UseVisualStyleBackColor = True
        '
        'Button40
        '
        Me.Button40.Location = New System.Drawing.Point(164, 6)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(150, 23)
        Me.Button40.TabIndex = 1
        Me.Button40.Text = StringLookup.GetString(-351156155)
        Me.Button40.UseVisualStyleBackColor = True
        '
        'Button41
        '
        Me.Button41.Location = New System.Drawing.Point(6, 33)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(150, 23)
        Me.Button41.TabIndex = 2
        Me.Button41.Text = StringLookup.GetString(-351155826)
        Me.Button41.UseVisualStyleBackColor = True
        '
        'Button42
        '
        Me.Button42.Location = New System.Drawing.Point(164, 33)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(150, 23)
        Me.Button42.TabIndex = 3
        Me.Button42.Text = StringLookup.GetString(-351155933)
        Me.Button42.UseVisualStyleBackColor = True
        '
        'Button43
        '
        Me.Button43.Location = New System.Drawing.Point(6, 60)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(150, 23)
        Me.Button43.TabIndex = 4
        Me.Button43.Text = StringLookup.GetString(-351155860)
        Me.Button43.UseVisualStyleBackColor = True
        '
        'Button44
        '
        Me.Button44.Location = New System.Drawing.Point(164, 60)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(150, 23)
        Me.Button44.TabIndex = 5
        Me.Button44.Text = StringLookup.GetString(-351154538)
        Me.Button44.UseVisualStyleBackColor = True
        '
        'Button45
        '
        Me.Button45.Location = New System.Drawing.Point(6, 87)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(150, 23)
        Me.Button45.TabIndex = 6
        Me.Button45.Text = StringLookup.GetString(-351154496)
        Me.Button45.UseVisualStyleBackColor = True
        '
        'Button46
        '
        Me.Button46.Location = New System.Drawing.Point(164, 87)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(150, 23)
        Me.Button46.TabIndex = 7
        Me.Button46.Text = StringLookup.GetString(-351154677)
        Me.Button46.UseVisualStyleBackColor = True
        '
        'Button47
        '
        Me.Button47.Location = New System.Drawing.Point(6, 114)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(150, 23)
        Me.Button47.TabIndex = 8
        Me.Button47.Text = StringLookup.GetString(-351154248)
        Me.Button47.UseVisualStyleBackColor = True
        '
        'Button48
        '
        Me.Button48.Location = New System.Drawing.Point(164, 114)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(150, 23)
        Me.Button48.TabIndex = 9
        Me.Button48.Text = StringLookup.GetString(-351154222)
        Me.Button48.UseVisualStyleBackColor = True
        '
        'Button49
        '
        Me.Button49.Location = New System.Drawing.Point(6, 141)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(150, 23)
        Me.Button49.TabIndex = 10
        Me.Button49.Text = StringLookup.GetString(-351154402)
        Me.Button49.UseVisualStyleBackColor = True
        '
        'Button50
        '
        Me.Button50.Location = New System.Drawing.Point(164, 141)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(150, 23)
        Me.Button50.TabIndex = 11
        Me.Button50.Text = StringLookup.GetString(-351154358)
        Me.Button50.UseVisualStyleBackColor = True
        '
        'Button51
        '
        Me.Button51.Location = New System.Drawing.Point(6, 168)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(150, 23)
        Me.Button51.TabIndex = 12
        Me.Button51.Text = StringLookup.GetString(-351154955)
        Me.Button51.UseVisualStyleBackColor = True
        '
        'Button52
        '
        Me.Button52.Location = New System.Drawing.Point(164, 168)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(150, 23)
        Me.Button52.TabIndex = 13
        Me.Button52.Text = StringLookup.GetString(-351155158)
        Me.Button52.UseVisualStyleBackColor = True
        '
        'Button53
        '
        Me.Button53.Location = New System.Drawing.Point(6, 195)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(150, 23)
        Me.Button53.TabIndex = 14
        Me.Button53.Text = StringLookup.GetString(-351155135)
        Me.Button53.UseVisualStyleBackColor = True
        '
        'Button54
        '
        Me.Button54.Location = New System.Drawing.Point(164, 195)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(150, 23)
        Me.Button54.TabIndex = 15
        Me.Button54.Text = StringLookup.GetString(-351154715)
        Me.Button54.UseVisualStyleBackColor = True
        '
        'Button55
        '
        Me.Button55.Location = New System.Drawing.Point(6, 222)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(150, 23)
        Me.Button55.TabIndex = 16
        Me.Button55.Text = StringLookup.GetString(-351154917)
        Me.Button55.UseVisualStyleBackColor = True
        '
        'Button56
        '
        Me.Button56.Location = New System.Drawing.Point(164, 222)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(150, 23)
        Me.Button56.TabIndex = 17
        Me.Button56.Text = StringLookup.GetString(-351153487)
        Me.Button56.UseVisualStyleBackColor = True
        '
        'Button57
        '
        Me.Button57.Location = New System.Drawing.Point(6, 249)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(150, 23)
        Me.Button57.TabIndex = 18
        Me.Button57.Text = StringLookup.GetString(-351153436)
        Me.Button57.UseVisualStyleBackColor = True
        '
        'Button58
        '
        Me.Button58.Location = New System.Drawing.Point(164, 249)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(150, 23)
        Me.Button58.TabIndex = 19
        Me.Button58.Text = StringLookup.GetString(-351153647)
        Me.Button58.UseVisualStyleBackColor = True
        '
        'Button59
        '
        Me.Button59.Location = New System.Drawing.Point(6, 276)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(150, 23)
        Me.Button59.TabIndex = 20
        Me.Button59.Text = StringLookup.GetString(-351153599)
        Me.Button59.UseVisualStyleBackColor = True
        '
        'Button60
        '
        Me.Button60.Location = New System.Drawing.Point(164, 276)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(150, 23)
        Me.Button60.TabIndex = 21
        Me.Button60.Text = StringLookup.GetString(-351153157)
        Me.Button60.UseVisualStyleBackColor = True
        '
        'Button61
        '
        Me.Button61.Location = New System.Drawing.Point(6, 303)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(150, 23)
        Me.Button61.TabIndex = 22
        Me.Button61.Text = StringLookup.GetString(-351153367)
        Me.Button61.UseVisualStyleBackColor = True
        '
        'Button62
        '
        Me.Button62.Location = New System.Drawing.Point(164, 303)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(150, 23)
        Me.Button62.TabIndex = 23
        Me.Button62.Text = StringLookup.GetString(-351153320)
        Me.Button62.UseVisualStyleBackColor = True
        '
        'Button63
        '
        Me.Button63.Location = New System.Drawing.Point(6, 330)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(150, 23)
        Me.Button63.TabIndex = 24
        Me.Button63.Text = StringLookup.GetString(-351154041)
        Me.Button63.UseVisualStyleBackColor = True
        '
        'Button64
        '
        Me.Button64.Location = New System.Drawing.Point(164, 330)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(150, 23)
        Me.Button64.TabIndex = 25
        Me.Button64.Text = StringLookup.GetString(-351154119)
        Me.Button64.UseVisualStyleBackColor = True
        '
        'Button65
        '
        Me.Button65.Location = New System.Drawing.Point(6, 357)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(150, 23)
        Me.Button65.TabIndex = 26
        Me.Button65.Text = StringLookup.GetString(-351154066)
        Me.Button65.UseVisualStyleBackColor = True
        '
        'Button66
        '
        Me.Button66.Location = New System.Drawing.Point(164, 357)
        Me.Button66.Name = "Button66"
        Me.Button66.Size = New System.Drawing.Size(150, 23)
        Me.Button66.TabIndex = 27
        Me.Button66.Text = StringLookup.GetString(-351153779)
        Me.Button66.UseVisualStyleBackColor = True
        '
        'SectionTwentyNineButton
        '
        Me.SectionTwentyNineButton.Location = New System.Drawing.Point(6, 384)
        Me.SectionTwentyNineButton.Name = "SectionTwentyNineButton"
        Me.SectionTwentyNineButton.Size = New System.Drawing.Size(150, 23)
        Me.SectionTwentyNineButton.TabIndex = 28
        Me.SectionTwentyNineButton.Text = StringLookup.GetString(-351153888)
        Me.SectionTwentyNineButton.UseVisualStyleBackColor = True
        '
        'Button67
        '
        Me.Button67.Location = New System.Drawing.Point(164, 384)
        Me.Button67.Name = "Button67"
        Me.Button67.Size = New System.Drawing.Size(150, 23)
        Me.Button67.TabIndex = 29
        Me.Button67.Text = StringLookup.GetString(-351153836)
        Me.Button67.UseVisualStyleBackColor = True
        '
        'Button68
        '
        Me.Button68.Location = New System.Drawing.Point(6, 411)
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(150, 23)
        Me.Button68.TabIndex = 30
        Me.Button68.Text = StringLookup.GetString(-351152506)
        Me.Button68.UseVisualStyleBackColor = True
        '
        'Button69
        '
        Me.Button69.Location = New System.Drawing.Point(164, 411)
        Me.Button69.Name = "Button69"
        Me.Button69.Size = New System.Drawing.Size(150, 23)
        Me.Button69.TabIndex = 31
        Me.Button69.Text = StringLookup.GetString(-351152589)
        Me.Button69.UseVisualStyleBackColor = True
        '
        'Button70
        '
        Me.Button70.Location = New System.Drawing.Point(6, 438)
        Me.Button70.Name = "Button70"
        Me.Button70.Size = New System.Drawing.Size(150, 23)
        Me.Button70.TabIndex = 32
        Me.Button70.Text = StringLookup.GetString(-351152542)
        Me.Button70.UseVisualStyleBackColor = True
        '
        'Button71
        '
        Me.Button71.Location = New System.Drawing.Point(164, 438)
        Me.Button71.Name = "Button71"
        Me.Button71.Size = New System.Drawing.Size(150, 23)
        Me.Button71.TabIndex = 33
        Me.Button71.Text = StringLookup.GetString(-351152228)
        Me.Button71.UseVisualStyleBackColor = True
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.Button72)
        Me.Panel12.Controls.Add(Me.Button89)
        Me.Panel12.Controls.Add(Me.Button90)
        Me.Panel12.Controls.Add(Me.Button91)
        Me.Panel12.Controls.Add(Me.Button112)
        Me.Panel12.Controls.Add(Me.Button113)
        Me.Panel12.Controls.Add(Me.Button114)
        Me.Panel12.Controls.Add(Me.Button115)
        Me.Panel12.Controls.Add(Me.Button116)
        Me.Panel12.Controls.Add(Me.Button117)
        Me.Panel12.Controls.Add(Me.Button118)
        Me.Panel12.Controls.Add(Me.Button119)
        Me.Panel12.Controls.Add(Me.Button120)
        Me.Panel12.Controls.Add(Me.Button121)
        Me.Panel12.Controls.Add(Me.Button122)
        Me.Panel12.Controls.Add(Me.Button123)
        Me.Panel12.Controls.Add(Me.Button124)
        Me.Panel12.Controls.Add(Me.Button125)
        Me.Panel12.Controls.Add(Me.Button126)
        Me.Panel12.Controls.Add(Me.Button127)
        Me.Panel12.Controls.Add(Me.Button128)
        Me.Panel12.Controls.Add(Me.Button129)
        Me.Panel12.Controls.Add(Me.Button130)
        Me.Panel12.Controls.Add(Me.Button131)
        Me.Panel12.Controls.Add(Me.Button132)
        Me.Panel12.Controls.Add(Me.Button133)
        Me.Panel12.Controls.Add(Me.Button134)
        Me.Panel12.Controls.Add(Me.Button135)
        Me.Panel12.Controls.Add(Me.Button136)
        Me.Panel12.Controls.Add(Me.Button137)
        Me.Panel12.Controls.Add(Me.Button138)
        Me.Panel12.Controls.Add(Me.Button139)
        Me.Panel12.Controls.Add(Me.Button140)
        Me.Panel12.Controls.Add(Me.Button141)
        Me.Panel12.Location = New System.Drawing.Point(150, 12)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(320, 470)
        Me.Panel12.TabIndex = 16
        '
        'Button72
        '
        Me.Button72.Location = New System.Drawing.Point(6, 6)
        Me.Button72.Name = "Button72"
        Me.Button72.Size = New System.Drawing.Size(150, 23)
        Me.Button72.TabIndex = 0
        Me.Button72.Text = StringLookup.GetString(-351163434)
        Me.Button72.UseVisualStyleBackColor = True
        '
        'Button89
        '
        Me.Button89.Location = New System.Drawing.Point(164, 6)
        Me.Button89.Name = "Button89"
        Me.Button89.Size = New System.Drawing.Size(150, 23)
        Me.Button89.TabIndex = 1
        Me.Button89.Text = StringLookup.GetString(-351163636)
        Me.Button89.UseVisualStyleBackColor = True
        '
        'Button90
        '
        Me.Button90.Location = New System.Drawing.Point(6, 33)
        Me.Button90.Name = "Button90"
        Me.Button90.Size = New System.Drawing.Size(150, 23)
        Me.Button90.TabIndex = 2
        Me.Button90.Text = StringLookup.GetString(-351164235)
        Me.Button90.UseVisualStyleBackColor = True
        '
        'Button91
        '
        Me.Button91.Location = New System.Drawing.Point(164, 33)
        Me.Button91.Name = "Button91"
        Me.Button91.Size = New System.Drawing.Size(150, 23)
        Me.Button91.TabIndex = 3
        Me.Button91.Text = StringLookup.GetString(-351164161)
        Me.Button91.UseVisualStyleBackColor = True
        '
        'Button112
        '
        Me.Button112.Location = New System.Drawing.Point(6, 60)
        Me.Button112.Name = "Button112"
        Me.Button112.Size = New System.Drawing.Size(150, 23)
        Me.Button112.TabIndex = 4
        Me.Button112.Text = StringLookup.GetString(-351164394)
        Me.Button112.UseVisualStyleBackColor = True
        '
        'Button113
        '
        Me.Button113.Location = New System.Drawing.Point(164, 60)
        Me.Button113.Name = "Button113"
        Me.Button113.Size = New System.Drawing.Size(150, 23)
        Me.Button113.TabIndex = 5
        Me.Button113.Text = StringLookup.GetString(-351164338)
        Me.Button113.UseVisualStyleBackColor = True
        '
        'Button114
        '
        Me.Button114.Location = New System.Drawing.Point(6, 87)
        Me.Button114.Name = "Button114"
        Me.Button114.Size = New System.Drawing.Size(150, 23)
        Me.Button114.TabIndex = 6
        Me.Button114.Text = StringLookup.GetString(-351163928)
        Me.Button114.UseVisualStyleBackColor = True
        '
        'Button115
        '
        Me.Button115.Location = New System.Drawing.Point(164, 87)
        Me.Button115.Name = "Button115"
        Me.Button115.Size = New System.Drawing.Size(150, 23)
        Me.Button115.TabIndex = 7
        Me.Button115.Text = StringLookup.GetString(-351164145)
        Me.Button115.UseVisualStyleBackColor = True
        '
        'Button116
        '
        Me.Button116.Location = New System.Drawing.Point(6, 114)
        Me.Button116.Name = "Button116"
        Me.Button116.Size = New System.Drawing.Size(150, 23)
        Me.Button116.TabIndex = 8
        Me.Button116.Text = StringLookup.GetString(-351162712)
        Me.Button116.UseVisualStyleBackColor = True
        '
        'Button117
        '
        Me.Button117.Location = New System.Drawing.Point(164, 114)
        Me.Button117.Name = "Button117"
        Me.Button117.Size = New System.Drawing.Size(150, 23)
        Me.Button117.TabIndex = 9
        Me.Button117.Text = StringLookup.GetString(-351162687)
        Me.Button117.UseVisualStyleBackColor = True
        '
        'Button118
        '
        Me.Button118.Location = New System.Drawing.Point(6, 141)
        Me.Button118.Name = "Button118"
        Me.Button118.Size = New System.Drawing.Size(150, 23)
        Me.Button118.TabIndex = 10
        Me.Button118.Text = StringLookup.GetString(-351162761)
        Me.Button118.UseVisualStyleBackColor = True
        '
        'Button119
        '
        Me.Button119.Location = New System.Drawing.Point(164, 141)
        Me.Button119.Name = "Button119"
        Me.Button119.Size = New System.Drawing.Size(150, 23)
        Me.Button119.TabIndex = 11
        Me.Button119.Text = StringLookup.GetString(-351162439)
        Me.Button119.UseVisualStyleBackColor = True
        '
        'Button120
        '
        Me.Button120.Location = New System.Drawing.Point(6, 168)
        Me.Button120.Name = "Button120"
        Me.Button120.Size = New System.Drawing.Size(150, 23)
        Me.Button120.TabIndex = 12
        Me.Button120.Text = StringLookup.GetString(-351162392)
        Me.Button120.UseVisualStyleBackColor = True
        '
        'Button121
        '
        Me.Button121.Location = New System.Drawing.Point(164, 168)
        Me.Button121.Name = "Button121"
        Me.Button121.Size = New System.Drawing.Size(150, 23)
        Me.Button121.TabIndex = 13
        Me.Button121.Text = StringLookup.GetString(-351162622)
        Me.Button121.UseVisualStyleBackColor = True
        '
        'Button122
        '
        Me.Button122.Location = New System.Drawing.Point(6, 195)
        Me.Button122.Name = "Button122"
        Me.Button122.Size = New System.Drawing.Size(150, 23)
        Me.Button122.TabIndex = 14
        Me.Button122.Text = StringLookup.GetString(-351162545)
        Me.Button122.UseVisualStyleBackColor = True
        '
        'Button123
        '
        Me.Button123.Location = New System.Drawing.Point(164, 195)
        Me.Button123.Name = "Button123"
        Me.Button123.Size = New System.Drawing.Size(150, 23)
        Me.Button123.TabIndex = 15
        Me.Button123.Text = StringLookup.GetString(-351163139)
        Me.Button123.UseVisualStyleBackColor = True
        '
        'Button124
        '
        Me.Button124.Location = New System.Drawing.Point(6, 222)
        Me.Button124.Name = "Button124"
        Me.Button124.Size = New System.Drawing.Size(150, 23)
        Me.Button124.TabIndex = 16
        Me.Button124.Text = StringLookup.GetString(-351163350)
        Me.Button124.UseVisualStyleBackColor = True
        '
        'Button125
        '
        Me.Button125.Location = New System.Drawing.Point(164, 222)
        Me.Button125.Name = "Button125"
        Me.Button125.Size = New System.Drawing.Size(150, 23)
        Me.Button125.TabIndex = 17
        Me.Button125.Text = StringLookup.GetString(-351163322)
        Me.Button125.UseVisualStyleBackColor = True
        '
        'Button126
        '
        Me.Button126.Location = New System.Drawing.Point(6, 249)
        Me.Button126.Name = "Button126"
        Me.Button126.Size = New System.Drawing.Size(150, 23)
        Me.Button126.TabIndex = 18
        Me.Button126.Text = StringLookup.GetString(-351162907)
        Me.Button126.UseVisualStyleBackColor = True
        '
        'Button127
        '
        Me.Button127.Location = New System.Drawing.Point(164, 249)
        Me.Button127.Name = "Button127"
        Me.Button127.Size = New System.Drawing.Size(150, 23)
        Me.Button127.TabIndex = 19
        Me.Button127.Text = StringLookup.GetString(-351163122)
        Me.Button127.UseVisualStyleBackColor = True
        '
        'Button128
        '
        Me.Button128.Location = New System.Drawing.Point(6, 276)
        Me.Button128.Name = "Button128"
        Me.Button128.Size = New System.Drawing.Size(150, 23)
        Me.Button128.TabIndex = 20
        Me.Button128.Text = StringLookup.GetString(-351161685)
        Me.Button128.UseVisualStyleBackColor = True
        '
        'Button129
        '
        Me.Button129.Location = New System.Drawing.Point(164, 276)
        Me.Button129.Name = "Button129"
        Me.Button129.Size = New System.Drawing.Size(150, 23)
        Me.Button129.TabIndex = 21
        Me.Button129.Text = StringLookup.GetString(-351161655)
        Me.Button129.UseVisualStyleBackColor = True
        '
        'Button130
        '
        Me.Button130.Location = New System.Drawing.Point(6, 303)
        Me.Button130.Name = "Button130"
        Me.Button130.Size = New System.Drawing.Size(150, 23)
        Me.Button130.TabIndex = 22
        Me.Button130.Text = StringLookup.GetString(-351161754)
        Me.Button130.UseVisualStyleBackColor = True
        '
        'Button131
        '
        Me.Button131.Location = New System.Drawing.Point(164, 303)
        Me.Button131.Name = "Button131"
        Me.Button131.Size = New System.Drawing.Size(150, 23)
        Me.Button131.TabIndex = 23
        Me.Button131.Text = StringLookup.GetString(-351161467)
        Me.Button131.UseVisualStyleBackColor = True
        '
        'Button132
        '
        Me.Button132.Location = New System.Drawing.Point(6, 330)
        Me.Button132.Name = "Button132"
        Me.Button132.Size = New System.Drawing.Size(150, 23)
        Me.Button132.TabIndex = 24
        Me.Button132.Text = StringLookup.GetString(-351161562)
        Me.Button132.UseVisualStyleBackColor = True
        '
        'Button133
        '
        Me.Button133.Location = New System.Drawing.Point(164, 330)
        Me.Button133.Name = "Button133"
        Me.Button133.Size = New System.Drawing.Size(150, 23)
        Me.Button133.TabIndex = 25
        Me.Button133.Text = StringLookup.GetString(-351162189)
        Me.Button133.UseVisualStyleBackColor = True
        '
        'Button134
        '
        Me.Button134.Location = New System.Drawing.Point(6, 357)
        Me.Button134.Name = "Button134"
        Me.Button134.Size = New System.Drawing.Size(150, 23)
        Me.Button134.TabIndex = 26
        Me.Button134.Text = StringLookup.GetString(-351162157)
        Me.Button134.UseVisualStyleBackColor = True
        '
        'Button135
        '
        Me.Button135.Location = New System.Drawing.Point(164, 357)
        Me.Button135.Name = "Button135"
        Me.Button135.Size = New System.Drawing.Size(150, 23)
        Me.Button135.TabIndex = 27
        Me.Button135.Text = StringLookup.GetString(-351162253)
        Me.Button135.UseVisualStyleBackColor = True
        '
        'Button136
        '
        Me.Button136.Location = New System.Drawing.Point(6, 384)
        Me.Button136.Name = "Button136"
        Me.Button136.Size = New System.Drawing.Size(150, 23)
        Me.Button136.TabIndex = 28
        Me.Button136.Text = StringLookup.GetString(-351161963)
        Me.Button136.UseVisualStyleBackColor = True
        '
        'Button137
        '
        Me.Button137.Location = New System.Drawing.Point(164, 384)
        Me.Button137.Name = "Button137"
        Me.Button137.Size = New System.Drawing.Size(150, 23)
        Me.Button137.TabIndex = 29
        Me.Button137.Text = StringLookup.GetString(-351162056)
        Me.Button137.UseVisualStyleBackColor = True
        '
        'Button138
        '
        Me.Button138.Location = New System.Drawing.Point(6, 411)
        Me.Button138.Name = "Button138"
        Me.Button138.Size = New System.Drawing.Size(150, 23)
        Me.Button138.TabIndex = 30
        Me.Button138.Text = StringLookup.GetString(-351162019)
        Me.Button138.UseVisualStyleBackColor = True
        '
        'Button139
        '
        Me.Button139.Location = New System.Drawing.Point(164, 411)
        Me.Button139.Name = "Button139"
        Me.Button139.Size = New System.Drawing.Size(150, 23)
        Me.Button139.TabIndex = 31
        Me.Button139.Text = StringLookup.GetString(-351160593)
        Me.Button139.UseVisualStyleBackColor = True
        '
        'Button140
        '
        Me.Button140.Location = New System.Drawing.Point(6, 438)
        Me.Button140.Name = "Button140"
        Me.Button140.Size = New System.Drawing.Size(150, 23)
        Me.Button140.TabIndex = 32
        Me.Button140.Text = StringLookup.GetString(-351160717)
        Me.Button140.UseVisualStyleBackColor = True
        '
        'Button141
        '
        Me.Button141.Location = New System.Drawing.Point(164, 438)
        Me.Button141.Name = "Button141"
        Me.Button141.Size = New System.Drawing.Size(150, 23)
        Me.Button141.TabIndex = 33
        Me.Button141.Text = StringLookup.GetString(-351160425)
        Me.Button141.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Button142)
        Me.Panel2.Controls.Add(Me.Button143)
        Me.Panel2.Controls.Add(Me.Button144)
        Me.Panel2.Controls.Add(Me.Button145)
        Me.Panel2.Controls.Add(Me.Button146)
        Me.Panel2.Controls.Add(Me.Button147)
        Me.Panel2.Controls.Add(Me.Button148)
        Me.Panel2.Controls.Add(Me.Button149)
        Me.Panel2.Controls.Add(Me.Button150)
        Me.Panel2.Controls.Add(Me.Button151)
        Me.Panel2.Controls.Add(Me.Button152)
        Me.Panel2.Controls.Add(Me.Button153)
        Me.Panel2.Controls.Add(Me.button154)
        Me.Panel2.Controls.Add(Me.button155)
        Me.Panel2.Controls.Add(Me.button156)
        Me.Panel2.Controls.Add(Me.button157)
        Me.Panel2.Controls.Add(Me.button158)
        Me.Panel2.Controls.Add(Me.button159)
        Me.Panel2.Controls.Add(Me.button160)
        Me.Panel2.Controls.Add(Me.button161)
        Me.Panel2.Controls.Add(Me.button162)
        Me.Panel2.Controls.Add(Me.button163)
        Me.Panel2.Controls.Add(Me.button164)
        Me.Panel2.Controls.Add(Me.button165)
        Me.Panel2.Controls.Add(Me.button166)
        Me.Panel2.Controls.Add(Me.button167)
        Me.Panel2.Controls.Add(Me.button168)
        Me.Panel2.Controls.Add(Me.button169)
        Me.Panel2.Controls.Add(Me.button170)
        Me.Panel2.Controls.Add(Me.button171)
        Me.Panel2.Controls.Add(Me.button172)
        Me.Panel2.Controls.Add(Me.button173)
        Me.Panel2.Controls.Add(Me.button174)
        Me.Panel2.Controls.Add(Me.button175)
        Me.Panel2.Location = New System.Drawing.Point(480, 12)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(320, 470)
        Me.Panel2.TabIndex = 17
        '
        'Button142
        '
        Me.Button142.Location = New System.Drawing.Point(6, 6)
        Me.Button142.Name = "Button142"
        Me.Button142.Size = New System.Drawing.Size(150, 23)
        Me.Button142.TabIndex = 0
        Me.Button142.Text = StringLookup.GetString(-351156425)
        Me.Button142.UseVisualStyleBackColor = True
        '
        'Button143
        '
        Me.Button143.Location = New System.Drawing.Point(164, 6)
        Me.Button143.Name = "Button143"
        Me.Button143.Size = New System.Drawing.Size(150, 23)
        Me.Button143.TabIndex = 1
        Me.Button143.Text = StringLookup.GetString(-351156360)
        Me.Button143.UseVisualStyleBackColor = True
        '
        'Button144
        '
        Me.Button144.Location = New System.Drawing.Point(6, 33)
        Me.Button144.Name = "Button144"
        Me.Button144.Size = New System.Drawing.Size(150, 23)
        Me.Button144.TabIndex = 2
        Me.Button144.Text = StringLookup.GetString(-351157061)
        Me.Button144.UseVisualStyleBackColor = True
        '
        'Button145
        '
        Me.Button145.Location = New System.Drawing.Point(164, 33)
        Me.Button145.Name = "Button145"
        Me.Button145.Size = New System.Drawing.Size(150, 23)
        Me.Button145.TabIndex = 3
        Me.Button145.Text = StringLookup.GetString(-351157013)
        Me.Button145.UseVisualStyleBackColor = True
        '
        'Button146
        '
        Me.Button146.Location = New System.Drawing.Point(6, 60)
        Me.Button146.Name = "Button146"
        Me.Button146.Size = New System.Drawing.Size(150, 23)
        Me.Button146.TabIndex = 4
        Me.Button146.Text = StringLookup.GetString(-351157203)
        Me.Button146.UseVisualStyleBackColor = True
        '
        'Button147
        '
        Me.Button147.Location = New System.Drawing.Point(164, 60)
        Me.Button147.Name = "Button147"
        Me.Button147.Size = New System.Drawing.Size(150, 23)
        Me.Button147.TabIndex = 5
        Me.Button147.Text = StringLookup.GetString(-351157137)
        Me.Button147.UseVisualStyleBackColor = True
        '
        'Button148
        '
        Me.Button148.Location = New System.Drawing.Point(6, 87)
        Me.Button148.Name = "Button148"
        Me.Button148.Size = New System.Drawing.Size(150, 23)
        Me.Button148.TabIndex = 6
        Me.Button148.Text = StringLookup.GetString(-351156845)
        Me.Button148.UseVisualStyleBackColor = True
        '
        'Button149
        '
        Me.Button149.Location = New System.Drawing.Point(164, 87)
        Me.Button149.Name = "Button149"
        Me.Button149.Size = New System.Drawing.Size(150, 23)
        Me.Button149.TabIndex = 7
        Me.Button149.Text = StringLookup.GetString(-351156772)
        Me.Button149.UseVisualStyleBackColor = True
        '
        'Button150
        '
        Me.Button150.Location = New System.Drawing.Point(6, 114)
        Me.Button150.Name = "Button150"
        Me.Button150.Size = New System.Drawing.Size(150, 23)
        Me.Button150.TabIndex = 8
        Me.Button150.Text = StringLookup.GetString(-351156984)
        Me.Button150.UseVisualStyleBackColor = True
        '
        'Button151
        '
        Me.Button151.Location = New System.Drawing.Point(164, 114)
        Me.Button151.Name = "Button151"
        Me.Button151.Size = New System.Drawing.Size(150, 23)
        Me.Button151.TabIndex = 9
        Me.Button151.Text = StringLookup.GetString(-351155552)
        Me.Button151.UseVisualStyleBackColor = True
        '
        'Button152
        '
        Me.Button152.Location = New System.Drawing.Point(6, 141)
        Me.Button152.Name = "Button152"
        Me.Button152.Size = New System.Drawing.Size(150, 23)
        Me.Button152.TabIndex = 10
        Me.Button152.Text = StringLookup.GetString(-351155477)
        Me.Button152.UseVisualStyleBackColor = True
        '
        'Button153
        '
        Me.Button153.Location = New System.Drawing.Point(164, 141)
        Me.Button153.Name = "Button153"
        Me.Button153.Size = New System.Drawing.Size(150, 23)
        Me.Button153.TabIndex = 11
        Me.Button153.Text = StringLookup.GetString(-351155690)
        Me.Button153.UseVisualStyleBackColor = True
        '
        'button154
        '
        Me.button154.Location = New System.Drawing.Point(6, 168)
        Me.button154.Name = "button154"
        Me.button154.Size = New System.Drawing.Size(150, 23)
        Me.button154.TabIndex = 12
        Me.button154.Text = StringLookup.GetString(-351155648)
        Me.button154.UseVisualStyleBackColor = True
        '
        'button155
        '
        Me.button155.Location = New System.Drawing.Point(164, 168)
        Me.button155.Name = "button155"
        Me.button155.Size = New System.Drawing.Size(150, 23)
        Me.button155.TabIndex = 13
        Me.button155.Text = StringLookup.GetString(-351155321)
        Me.button155.UseVisualStyleBackColor = True
        '
        'button156
        '
        Me.button156.Location = New System.Drawing.Point(6, 195)
        Me.button156.Name = "button156"
        Me.button156.Size = New System.Drawing.Size(150, 23)
        Me.button156.TabIndex = 14
        Me.button156.Text = StringLookup.GetString(-351155408)
        Me.button156.UseVisualStyleBackColor = True
        '
        'button157
        '
        Me.button157.Location = New System.Drawing.Point(164, 195)
        Me.button157.Name = "button157"
        Me.button157.Size = New System.Drawing.Size(150, 23)
        Me.button157.TabIndex = 15
        Me.button157.Text = StringLookup.GetString(-351155354)
        Me.button157.UseVisualStyleBackColor = True
        '
        'button158
        '
        Me.button158.Location = New System.Drawing.Point(6, 222)
        Me.button158.Name = "button158"
        Me.button158.Size = New System.Drawing.Size(150, 23)
        Me.button158.TabIndex = 16
        Me.button158.Text = StringLookup.GetString(-351156050)
        Me.button158.UseVisualStyleBackColor = True
        '
        'button159
        '
        Me.button159.Location = New System.Drawing.Point(164, 222)
        Me.button159.Name = "button159"
        Me.button159.Size = New System.Drawing.Size(150, 23)
        Me.button159.TabIndex = 17
        Me.button159.Text = StringLookup.GetString(-351156010)
        Me.button159.UseVisualStyleBackColor = True
        '
        'button160
        '
        Me.button160.Location = New System.Drawing.Point(6, 249)
        Me.button160.Name = "button160"
        Me.button160.Size = New System.Drawing.Size(150, 23)
        Me.button160.TabIndex = 18
        Me.button160.Text = StringLookup.GetString(-351160521)
        Me.button160.UseVisualStyleBackColor = True
        '
        'button161
        '
        Me.button161.Location = New System.Drawing.Point(164, 249)
        Me.button161.Name = "button161"
        Me.button161.Size = New System.Drawing.Size(150, 23)
        Me.button161.TabIndex = 19
        Me.button161.Text = StringLookup.GetString(-351160460)
        Me.button161.UseVisualStyleBackColor = True
        '
        'button162
        '
        Me.button162.Location = New System.Drawing.Point(6, 276)
        Me.button162.Name = "button162"
        Me.button162.Size = New System.Drawing.Size(150, 23)
        Me.button162.TabIndex = 20
        Me.button162.Text = StringLookup.GetString(-351160503)
        Me.button162.UseVisualStyleBackColor = True
        '
        'button163
        '
        Me.button163.Location = New System.Drawing.Point(164, 276)
        Me.button163.Name = "button163"
        Me.button163.Size = New System.Drawing.Size(150, 23)
        Me.button163.TabIndex = 21
        Me.button163.Text = StringLookup.GetString(-351161188)
        Me.button163.UseVisualStyleBackColor = True
        '
        'button164
        '
        Me.button164.Location = New System.Drawing.Point(6, 303)
        Me.button164.Name = "button164"
        Me.button164.Size = New System.Drawing.Size(150, 23)
        Me.button164.TabIndex = 22
        Me.button164.Text = StringLookup.GetString(-351161126)
        Me.button164.UseVisualStyleBackColor = True
        '
        'button165
        '
        Me.button165.Location = New System.Drawing.Point(164, 303)
        Me.button165.Name = "button165"
        Me.button165.Size = New System.Drawing.Size(150, 23)
        Me.button165.TabIndex = 23
        Me.button165.Text = StringLookup.GetString(-351161326)
        Me.button165.UseVisualStyleBackColor = True
        '
        'button166
        '
        Me.button166.Location = New System.Drawing.Point(6, 330)
        Me.button166.Name = "button166"
        Me.button166.Size = New System.Drawing.Size(150, 23)
        Me.button166.TabIndex = 24
        Me.button166.Text = StringLookup.GetString(-351161237)
        Me.button166.UseVisualStyleBackColor = True
        '
        'button167
        '
        Me.button167.Location = New System.Drawing.Point(164, 330)
        Me.button167.Name = "button167"
        Me.button167.Size = New System.Drawing.Size(150, 23)
        Me.button167.TabIndex = 25
        Me.button167.Text = StringLookup.GetString(-351161267)
        Me.button167.UseVisualStyleBackColor = True
        '
        'button168
        '
        Me.button168.Location = New System.Drawing.Point(6, 357)
        Me.button168.Name = "button168"
        Me.button168.Size = New System.Drawing.Size(150, 23)
        Me.button168.TabIndex = 26
        Me.button168.Text = StringLookup.GetString(-351160955)
        Me.button168.UseVisualStyleBackColor = True
        '
        'button169
        '
        Me.button169.Location = New System.Drawing.Point(164, 357)
        Me.button169.Name = "button169"
        Me.button169.Size = New System.Drawing.Size(150, 23)
        Me.button169.TabIndex = 27
        Me.button169.Text = StringLookup.GetString(-351160877)
        Me.button169.UseVisualStyleBackColor = True
        '
        'button170
        '
        Me.button170.Location = New System.Drawing.Point(6, 384)
        Me.button170.Name = "button170"
        Me.button170.Size = New System.Drawing.Size(150, 23)
        Me.button170.TabIndex = 28
        Me.button170.Text = StringLookup.GetString(-351161044)
        Me.button170.UseVisualStyleBackColor = True
        '
        'button171
        '
        Me.button171.Location = New System.Drawing.Point(164, 384)
        Me.button171.Name = "button171"
        Me.button171.Size = New System.Drawing.Size(150, 23)
        Me.button171.TabIndex = 29
        Me.button171.Text = StringLookup.GetString(-351160975)
        Me.button171.UseVisualStyleBackColor = True
        '
        'button172
        '
        Me.button172.Location = New System.Drawing.Point(6, 411)
        Me.button172.Name = "button172"
        Me.button172.Size = New System.Drawing.Size(150, 23)
        Me.button172.TabIndex = 30
        Me.button172.Text = StringLookup.GetString(-351160996)
        Me.button172.UseVisualStyleBackColor = True
        '
        'button173
        '
        Me.button173.Location = New System.Drawing.Point(164, 411)
        Me.button173.Name = "button173"
        Me.button173.Size = New System.Drawing.Size(150, 23)
        Me.button173.TabIndex = 31
        Me.button173.Text = StringLookup.GetString(-351159646)
        Me.button173.UseVisualStyleBackColor = True
        '
        'button174
        '
        Me.button174.Location = New System.Drawing.Point(6, 438)
        Me.button174.Name = "button174"
        Me.button174.Size = New System.Drawing.Size(150, 23)
        Me.button174.TabIndex = 32
        Me.button174.Text = StringLookup.GetString(-351159668)
        Me.button174.UseVisualStyleBackColor = True
        '
        'button175
        '
        Me.button175.Location = New System.Drawing.Point(164, 438)
        Me.button175.Name = "button175"
        Me.button175.Size = New System.Drawing.Size(150, 23)
        Me.button175.TabIndex = 33
        Me.button175.Text = StringLookup.GetString(-351159606)
        Me.button175.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ModeALink)
        Me.Panel1.Controls.Add(Me.ModeBLink)
        Me.Panel1.Controls.Add(Me.button176)
        Me.Panel1.Controls.Add(Me.button177)
        Me.Panel1.Controls.Add(Me.button178)
        Me.Panel1.Controls.Add(Me.button179)
        Me.Panel1.Controls.Add(Me.button180)
        Me.Panel1.Controls.Add(Me.button181)
        Me.Panel1.Controls.Add(Me.button182)
        Me.Panel1.Controls.Add(Me.button183)
        Me.Panel1.Controls.Add(Me.Button184)
        Me.Panel1.Controls.Add(Me.button185)
        Me.Panel1.Controls.Add(Me.Button186)
        Me.Panel1.Controls.Add(Me.button187)
        Me.Panel1.Controls.Add(Me.Button188)
        Me.Panel1.Controls.Add(Me.button189)
        Me.Panel1.Controls.Add(Me.Button190)
        Me.Panel1.Location = New System.Drawing.Point(150, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(650, 470)
        Me.Panel1.TabIndex = 18
        '
        'ModeALink
        '
        Me.ModeALink.AutoSize = True
        Me.ModeALink.Location = New System.Drawing.Point(6, 6)
        Me.ModeALink.Name = "ModeALink"
        Me.ModeALink.Size = New System.Drawing.Size(108, 13)
        Me.ModeALink.TabIndex = 0
        Me.ModeALink.TabStop = True
        Me.ModeALink.Text = "ModeALink"
        '
        'ModeBLink
        '
        Me.ModeBLink.AutoSize = True
        Me.ModeBLink.Location = New System.Drawing.Point(166, 6)
        Me.ModeBLink.Name = "ModeBLink"
        Me.ModeBLink.Size = New System.Drawing.Size(120, 13)
        Me.ModeBLink.TabIndex = 1
        Me.ModeBLink.TabStop = True
        Me.ModeBLink.Text = "ModeBLink"
        '
        'button176
        '
        Me.button176.Location = New System.Drawing.Point(6, 30)
        Me.button176.Name = "button176"
        Me.button176.Size = New System.Drawing.Size(150, 23)
        Me.button176.TabIndex = 2
        Me.button176.Text = StringLookup.GetString(-351159795)
        Me.button176.UseVisualStyleBackColor = True
        '
        'button177
        '
        Me.button177.Location = New System.Drawing.Point(164, 30)
        Me.button177.Name = "button177"
        Me.button177.Size = New System.Drawing.Size(150, 23)
        Me.button177.TabIndex = 3
        Me.button177.Text = StringLookup.GetString(-351159340)
        Me.button177.UseVisualStyleBackColor = True
        '
        'button178
        '
        Me.button178.Location = New System.Drawing.Point(322, 30)
        Me.button178.Name = "button178"
        Me.button178.Size = New System.Drawing.Size(150, 23)
        Me.button178.TabIndex = 4
        Me.button178.Text = StringLookup.GetString(-351160137)
        Me.button178.UseVisualStyleBackColor = True
        '
        'button179
        '
        Me.button179.Location = New System.Drawing.Point(480, 30)
        Me.button179.Name = "button179"
        Me.button179.Size = New System.Drawing.Size(150, 23)
        Me.button179.TabIndex = 5
        Me.button179.Text = StringLookup.GetString(-351160306)
        Me.button179.UseVisualStyleBackColor = True
        '
        'button180
        '
        Me.button180.Location = New System.Drawing.Point(6, 57)
        Me.button180.Name = "button180"
        Me.button180.Size = New System.Drawing.Size(150, 23)
        Me.button180.TabIndex = 6
        Me.button180.Text = StringLookup.GetString(-351159856)
        Me.button180.UseVisualStyleBackColor = True
        '
        'button181
        '
        Me.button181.Location = New System.Drawing.Point(164, 57)
        Me.button181.Name = "button181"
        Me.button181.Size = New System.Drawing.Size(150, 23)
        Me.button181.TabIndex = 7
        Me.button181.Text = "Conjugation: "
        Me.button181.UseVisualStyleBackColor = True
        '
        'button182
        '
        Me.button182.Location = New System.Drawing.Point(322, 57)
        Me.button182.Name = "button182"
        Me.button182.Size = New System.Drawing.Size(150, 23)
        Me.button182.TabIndex = 8
        Me.button182.Text = "Conjugation: "
        Me.button182.UseVisualStyleBackColor = True
        '
        'button183
        '
        Me.button183.Location = New System.Drawing.Point(480, 57)
        Me.button183.Name = "button183"
        Me.button183.Size = New System.Drawing.Size(150, 23)
        Me.button183.TabIndex = 9
        Me.button183.Text = "Conjugation: "
        Me.button183.UseVisualStyleBackColor = True
        '
        'Button184
        '
        Me.Button184.Location = New System.Drawing.Point(6, 84)
        Me.Button184.Name = "Button184"
        Me.Button184.Size = New System.Drawing.Size(150, 23)
        Me.Button184.TabIndex = 10
        Me.Button184.Text = "Conjugation: "
        Me.Button184.UseVisualStyleBackColor = True
        '
        'button185
        '
        Me.button185.Location = New System.Drawing.Point(164, 84)
        Me.button185.Name = "button185"
        Me.button185.Size = New System.Drawing.Size(150, 23)
        Me.button185.TabIndex = 11
        Me.button185.UseVisualStyleBackColor = True
        '
        'Button186
        '
        Me.Button186.Location = New System.Drawing.Point(322, 84)
        Me.Button186.Name = "Button186"
        Me.Button186.Size = New System.Drawing.Size(150, 23)
        Me.Button186.TabIndex = 12
        Me.Button186.UseVisualStyleBackColor = True
        '
        'button187
        '
        Me.button187.Location = New System.Drawing.Point(480, 84)
        Me.button187.Name = "button187"
        Me.button187.Size = New System.Drawing.Size(150, 23)
        Me.button187.TabIndex = 13
        Me.button187.Text = "Conjugation: "
        Me.button187.UseVisualStyleBackColor = True
        '
        'Button188
        '
        Me.Button188.Location = New System.Drawing.Point(6, 111)
        Me.Button188.Name = "Button188"
        Me.Button188.Size = New System.Drawing.Size(150, 23)
        Me.Button188.TabIndex = 14
        Me.Button188.Text = "Conjugation: "
        Me.Button188.UseVisualStyleBackColor = True
        '
        'button189
        '
        Me.button189.Location = New System.Drawing.Point(164, 111)
        Me.button189.Name = "button189"
        Me.button189.Size = New System.Drawing.Size(150, 23)
        Me.button189.TabIndex = 15
        Me.button189.Text = "Conjugation: "
        Me.button189.UseVisualStyleBackColor = True
        '
        'Button190
        '
        Me.Button190.Location = New System.Drawing.Point(322, 111)
        Me.Button190.Name = "Button190"
        Me.Button190.Size = New System.Drawing.Size(150, 23)
        Me.Button190.TabIndex = 16
        Me.Button190.Text = "Conjugation: "
        Me.Button190.UseVisualStyleBackColor = True
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(812, 494)
        Me.Controls.Add(Me.TextBox04)
        Me.Controls.Add(Me.TextBox02)
        Me.Controls.Add(Me.TextBox05)
        Me.Controls.Add(Me.TextBox03)
        Me.Controls.Add(Me.TextBox01)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.LinkLabel3)
        Me.Controls.Add(Me.linkLabel4)
        Me.Controls.Add(Me.linkLabel5)
        Me.Controls.Add(Me.Panel01)
        Me.Controls.Add(Me.Panel02)
        Me.Controls.Add(Me.Panel12)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.KeyPreview = True
        Me.Name = "Form3"
        Me.Text = StringLookup.GetString(-351156700)
        Me.Panel01.ResumeLayout(False)
        Me.Panel01.PerformLayout()
        Me.Panel02.ResumeLayout(False)
        Me.Panel02.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
        '
        'Attachments
        '
        AddHandler Me.TextBox01.TextChanged, AddressOf Me.ReadInputFields
        AddHandler Me.Button1.Click, AddressOf Me.ValidateAndProceed
        AddHandler Me.Button2.Click, AddressOf Me.ShowCriticalNotice
        AddHandler Me.Button3.Click, AddressOf Me.ShowInfoNotice
        AddHandler Me.Button4.Click, AddressOf Me.OpenNextFormAndClose
        AddHandler Me.LinkLabel1.LinkClicked, AddressOf Me.OpenMainPanel
        AddHandler Me.LinkLabel2.LinkClicked, AddressOf Me.ShowOtherPanel
        AddHandler Me.LinkLabel3.LinkClicked, AddressOf Me.ShowMainPanel
        AddHandler Me.linkLabel4.LinkClicked, AddressOf Me.OpenHomepageLink
        AddHandler Me.linkLabel5.LinkClicked, AddressOf Me.OpenSupportLink
        AddHandler Me.Button5.Click, AddressOf Me.ShowResultMessage01
        AddHandler Me.Button6.Click, AddressOf Me.ShowResultMessage02
        AddHandler Me.Button7.Click, AddressOf Me.ShowResultMessage03
        AddHandler Me.Button8.Click, AddressOf Me.ShowResultMessage04
        AddHandler Me.Button9.Click, AddressOf Me.ShowResultMessage05
        AddHandler Me.Button10.Click, AddressOf Me.ShowResultMessage06
        AddHandler Me.Button11.Click, AddressOf Me.ShowResultMessage07
        AddHandler Me.Button12.Click, AddressOf Me.ShowResultMessage08
        AddHandler Me.Button13.Click, AddressOf Me.ShowResultMessage09
        AddHandler Me.Button14.Click, AddressOf Me.ShowResultMessage10
        AddHandler Me.Button15.Click, AddressOf Me.ShowResultMessage11
        AddHandler Me.Button16.Click, AddressOf Me.ShowResultMessage12
        AddHandler Me.Button17.Click, AddressOf Me.ShowResultMessage13
        AddHandler Me.Button18.Click, AddressOf Me.ShowResultMessage14
        AddHandler Me.Button19.Click, AddressOf Me.ShowResultMessage15
        AddHandler Me.Button20.Click, AddressOf Me.ShowResultMessage16
        AddHandler Me.Button21.Click, AddressOf Me.ShowResultMessage17
        AddHandler Me.Button22.Click, AddressOf Me.ShowResultMessage18
        AddHandler Me.Button23.Click, AddressOf Me.ShowResultMessage19
        AddHandler Me.Button24.Click, AddressOf Me.ShowResultMessage20
        AddHandler Me.Button25.Click, AddressOf Me.ShowAltMessage01
        AddHandler Me.Button26.Click, AddressOf Me.ShowAltMessage02
        AddHandler Me.Button27.Click, AddressOf Me.ShowAltMessage03
        AddHandler Me.Button28.Click, AddressOf Me.ShowAltMessage04
        AddHandler Me.Button29.Click, AddressOf Me.ShowAltMessage05
        AddHandler Me.Button30.Click, AddressOf Me.ShowAltMessage06
        AddHandler Me.Button31.Click, AddressOf Me.ShowNoteMessage01
        AddHandler Me.Button32.Click, AddressOf Me.ShowNoteMessage02
        AddHandler Me.Button33.Click, AddressOf Me.ShowNoteMessage03
        AddHandler Me.Button34.Click, AddressOf Me.ShowNoteMessage04
        AddHandler Me.Button35.Click, AddressOf Me.ShowNoteMessage05
        AddHandler Me.Button36.Click, AddressOf Me.ShowNoteMessage06
        AddHandler Me.Button37.Click, AddressOf Me.ShowNoteMessage07
        AddHandler Me.Button38.Click, AddressOf Me.ShowNoteMessage08
        AddHandler Me.Button39.Click, AddressOf Me.ShowSectionMessageOne
        AddHandler Me.Button40.Click, AddressOf Me.ShowSectionMessageTwo
        AddHandler Me.Button41.Click, AddressOf Me.ShowSectionMessageThree
        AddHandler Me.Button42.Click, AddressOf Me.ShowSectionMessageFour
        AddHandler Me.Button43.Click, AddressOf Me.ShowSectionMessageFive
        AddHandler Me.Button44.Click, AddressOf Me.ShowSectionMessageSix
        AddHandler Me.Button45.Click, AddressOf Me.ShowSectionMessageSeven
        AddHandler Me.Button46.Click, AddressOf Me.ShowSectionMessageEight
        AddHandler Me.Button47.Click, AddressOf Me.ShowSectionMessageNine
        AddHandler Me.Button48.Click, AddressOf Me.ShowSectionMessageTen
        AddHandler Me.Button49.Click, AddressOf Me.ShowSectionMessageEleven
        AddHandler Me.Button50.Click, AddressOf Me.ShowSectionMessageTwelve
        AddHandler Me.Button51.Click, AddressOf Me.ShowSectionMessageThirteen
        AddHandler Me.Button52.Click, AddressOf Me.ShowSectionMessageFourteen
        AddHandler Me.Button53.Click, AddressOf Me.ShowSectionMessageFifteen
        AddHandler Me.Button54.Click, AddressOf Me.ShowSectionMessageSixteen
        AddHandler Me.Button55.Click, AddressOf Me.ShowSectionMessageSeventeen
        AddHandler Me.Button56.Click, AddressOf Me.ShowSectionMessageEighteen
        AddHandler Me.Button57.Click, AddressOf Me.ShowSectionMessageNineteen
        AddHandler Me.Button58.Click, AddressOf Me.ShowSectionMessageTwenty
        AddHandler Me.Button59.Click, AddressOf Me.ShowSectionMessageTwentyOne
        AddHandler Me.Button60.Click, AddressOf Me.ShowSectionMessageTwentyTwo
        AddHandler Me.Button61.Click, AddressOf Me.ShowSectionMessageTwentyThree
        AddHandler Me.Button62.Click, AddressOf Me.ShowSectionMessageTwentyFour
        AddHandler Me.Button63.Click, AddressOf Me.ShowSectionMessageTwentyFive
        AddHandler Me.Button64.Click, AddressOf Me.ShowSectionMessageTwentySix
        AddHandler Me.Button65.Click, AddressOf Me.ShowSectionMessageTwentySeven
        AddHandler Me.Button66.Click, AddressOf Me.ShowSectionMessageTwentyEight
        AddHandler Me.SectionTwentyNineButton.Click, AddressOf Me.ShowSectionMessageTwentyNine
        AddHandler Me.Button67.Click, AddressOf Me.ShowSectionMessageThirty
        AddHandler Me.Button68.Click, AddressOf Me.ShowSectionMessageThirtyOne
        AddHandler Me.Button69.Click, AddressOf Me.ShowSectionMessageThirtyTwo
        AddHandler Me.Button70.Click, AddressOf Me.ShowSectionMessageThirtyThree
        AddHandler Me.Button71.Click, AddressOf Me.ShowSectionMessageThirtyFour
        AddHandler Me.Button72.Click, AddressOf Me.Button72_Click
        AddHandler Me.Button89.Click, AddressOf Me.Button89_Click
        AddHandler Me.Button90.Click, AddressOf Me.Button90_Click
        AddHandler Me.Button91.Click, AddressOf Me.Button91_Click
        AddHandler Me.Button112.Click, AddressOf Me.Button112_Click
        AddHandler Me.Button113.Click, AddressOf Me.Button113_Click
        AddHandler Me.Button114.Click, AddressOf Me.Button114_Click
        AddHandler Me.Button115.Click, AddressOf Me.Button115_Click
        AddHandler Me.Button116.Click, AddressOf Me.Button116_Click
        AddHandler Me.Button117.Click, AddressOf Me.Button117_Click
        AddHandler Me.Button118.Click, AddressOf Me.Button118_Click
        AddHandler Me.Button119.Click, AddressOf Me.Button119_Click
        AddHandler Me.Button120.Click, AddressOf Me.Button120_Click
        AddHandler Me.Button121.Click, AddressOf Me.Button121_Click
        AddHandler Me.Button122.Click, AddressOf Me.Button122_Click
        AddHandler Me.Button123.Click, AddressOf Me.Button123_Click
        AddHandler Me.Button124.Click, AddressOf Me.Button124_Click
        AddHandler Me.Button125.Click, AddressOf Me.Button125_Click
        AddHandler Me.Button126.Click, AddressOf Me.Button126_Click
        AddHandler Me.Button127.Click, AddressOf Me.Button127_Click
        AddHandler Me.Button128.Click, AddressOf Me.Button128_Click
        AddHandler Me.Button129.Click, AddressOf Me.Button129_Click
        AddHandler Me.Button130.Click, AddressOf Me.Button130_Click
        AddHandler Me.Button131.Click, AddressOf Me.Button131_Click
        AddHandler Me.Button132.Click, AddressOf Me.Button132_Click
        AddHandler Me.Button133.Click, AddressOf Me.Button133_Click
        AddHandler Me.Button134.Click, AddressOf Me.Button134_Click
        AddHandler Me.Button135.Click, AddressOf Me.Button135_Click
        AddHandler Me.Button136.Click, AddressOf Me.Button136_Click
        AddHandler Me.Button137.Click, AddressOf Me.Button137_Click
        AddHandler Me.Button138.Click, AddressOf Me.Button138_Click
        AddHandler Me.Button139.Click, AddressOf Me.Button139_Click
        AddHandler Me.Button140.Click, AddressOf Me.Button140_Click
        AddHandler Me.Button141.Click, AddressOf Me.Button141_Click
        AddHandler Me.Button142.Click, AddressOf Me.ShowModeMessage
        AddHandler Me.Button143.Click, AddressOf Me.ShowChoiceMessageOne
        AddHandler Me.Button144.Click, AddressOf Me.ShowChoiceMessageTwo
        AddHandler Me.Button145.Click, AddressOf Me.ShowChoiceMessageThree
        AddHandler Me.Button146.Click, AddressOf Me.ShowChoiceMessageFour
        AddHandler Me.Button147.Click, AddressOf Me.ShowChoiceMessageFive
        AddHandler Me.Button148.Click, AddressOf Me.ShowStatusMessageOne
        AddHandler Me.Button149.Click, AddressOf Me.ShowStatusMessageTwo
        AddHandler Me.Button150.Click, AddressOf Me.ShowStatusMessageThree
        AddHandler Me.Button151.Click, AddressOf Me.ShowStatusMessageFour
        AddHandler Me.Button152.Click, AddressOf Me.ShowStatusMessageFive
        AddHandler Me.Button153.Click, AddressOf Me.ShowStatusMessageSix
        AddHandler Me.button154.Click, AddressOf Me.ShowTextMessageOne
        AddHandler Me.button155.Click, AddressOf Me.ShowTextMessageTwo
        AddHandler Me.button156.Click, AddressOf Me.ShowTextMessageThree
        AddHandler Me.button157.Click, AddressOf Me.ShowTextMessageFour
        AddHandler Me.button158.Click, AddressOf Me.ShowTextMessageFive
        AddHandler Me.button159.Click, AddressOf Me.ShowTextMessageSix
        AddHandler Me.button160.Click, AddressOf Me.button160_Click
        AddHandler Me.button161.Click, AddressOf Me.button161_Click
        AddHandler Me.button162.Click, AddressOf Me.button162_Click
        AddHandler Me.button163.Click, AddressOf Me.button163_Click
        AddHandler Me.button164.Click, AddressOf Me.button164_Click
        AddHandler Me.button165.Click, AddressOf Me.button165_Click
        AddHandler Me.button166.Click, AddressOf Me.ShowSelectionDetails
        AddHandler Me.button167.Click, AddressOf Me.button167_Click
        AddHandler Me.button168.Click, AddressOf Me.button168_Click
        AddHandler Me.button169.Click, AddressOf Me.button169_Click
        AddHandler Me.button170.Click, AddressOf Me.ShowSelectionSummary
        AddHandler Me.button171.Click, AddressOf Me.button171_Click
        AddHandler Me.button172.Click, AddressOf Me.button172_Click
        AddHandler Me.button173.Click, AddressOf Me.button173_Click
        AddHandler Me.button174.Click, AddressOf Me.button174_Click
        AddHandler Me.button175.Click, AddressOf Me.button175_Click
        AddHandler Me.ModeALink.LinkClicked, AddressOf Me.SwitchToModeA
        AddHandler Me.ModeBLink.LinkClicked, AddressOf Me.SwitchToModeB
        AddHandler Me.button176.Click, AddressOf Me.ShowModeOneStatus
        AddHandler Me.button177.Click, AddressOf Me.ShowModeTwoStatus
        AddHandler Me.button178.Click, AddressOf Me.ShowModeThreeStatus
        AddHandler Me.button179.Click, AddressOf Me.ShowModeFourStatus
        AddHandler Me.button180.Click, AddressOf Me.ShowModeFiveStatus
        AddHandler Me.button181.Click, AddressOf Me.button181_Click
        AddHandler Me.button182.Click, AddressOf Me.ShowCodeMessage
        AddHandler Me.button183.Click, AddressOf Me.button183_Click
        AddHandler Me.Button184.Click, AddressOf Me.Button184_Click
        AddHandler Me.button185.Click, AddressOf Me.button185_Click
        AddHandler Me.Button186.Click, AddressOf Me.Button186_Click
        AddHandler Me.button187.Click, AddressOf Me.button187_Click
        AddHandler Me.Button188.Click, AddressOf Me.ShowDetailMessage
        AddHandler Me.button189.Click, AddressOf Me.button189_Click
        AddHandler Me.Button190.Click, AddressOf Me.Button190_Click

    End Sub

    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents SectionTwentyNineButton As System.Windows.Forms.Button
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Button50 As System.Windows.Forms.Button
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Button51 As System.Windows.Forms.Button
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Button52 As System.Windows.Forms.Button
    Friend WithEvents Button70 As System.Windows.Forms.Button
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Button69 As System.Windows.Forms.Button
    Friend WithEvents Button53 As System.Windows.Forms.Button
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Button68 As System.Windows.Forms.Button
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Button54 As System.Windows.Forms.Button
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Button67 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Button55 As System.Windows.Forms.Button
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Button66 As System.Windows.Forms.Button
    Friend WithEvents Button56 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents NoteLabel As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label92 As System.Windows.Forms.Label
End Class
