Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.LinkLabel49 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel50 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel51 = New System.Windows.Forms.LinkLabel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.ContentPanel01 = New System.Windows.Forms.Panel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.ContentPanel02 = New System.Windows.Forms.Panel
        Me.ContentPanel2 = New System.Windows.Forms.Panel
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
        Me.ActionButton012 = New System.Windows.Forms.Button
        Me.ActionButton022 = New System.Windows.Forms.Button
        Me.ActionButton032 = New System.Windows.Forms.Button
        Me.ActionButton042 = New System.Windows.Forms.Button
        Me.ActionButton052 = New System.Windows.Forms.Button
        Me.ActionButton062 = New System.Windows.Forms.Button
        Me.ActionButton072 = New System.Windows.Forms.Button
        Me.ActionButton082 = New System.Windows.Forms.Button
        Me.ActionButton092 = New System.Windows.Forms.Button
        Me.ActionButton102 = New System.Windows.Forms.Button
        Me.ActionButton112 = New System.Windows.Forms.Button
        Me.ActionButton122 = New System.Windows.Forms.Button
        Me.ActionButton132 = New System.Windows.Forms.Button
        Me.ActionButton142 = New System.Windows.Forms.Button
        Me.ActionButton152 = New System.Windows.Forms.Button
        Me.ActionButton162 = New System.Windows.Forms.Button
        Me.ActionButton172 = New System.Windows.Forms.Button
        Me.ActionButton182 = New System.Windows.Forms.Button
        Me.ActionButton192 = New System.Windows.Forms.Button
        Me.ActionButton202 = New System.Windows.Forms.Button
        Me.ActionButton212 = New System.Windows.Forms.Button
        Me.ActionButton222 = New System.Windows.Forms.Button
        Me.ActionButton23 = New System.Windows.Forms.Button
        Me.ActionButton24 = New System.Windows.Forms.Button
        Me.ActionButton25 = New System.Windows.Forms.Button
        Me.ActionButton26 = New System.Windows.Forms.Button
        Me.Panel2.SuspendLayout()
        Me.ContentPanel01.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(12, 12)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(110, 20)
        Me.TextBox1.TabIndex = 0
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(12, 38)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(110, 20)
        Me.TextBox2.TabIndex = 1
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(12, 64)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(110, 20)
        Me.TextBox3.TabIndex = 2
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(12, 90)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(110, 20)
        Me.TextBox4.TabIndex = 3
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(12, 116)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(110, 20)
        Me.TextBox5.TabIndex = 4
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 142)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(110, 23)
        Me.Button1.TabIndex = 5
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(12, 171)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(110, 23)
        Me.Button2.TabIndex = 6
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(12, 200)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(110, 23)
        Me.Button3.TabIndex = 7
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(12, 229)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(110, 23)
        Me.Button4.TabIndex = 8
        Me.Button4.UseVisualStyleBackColor = True
        '
        'LinkLabel49
        '
        Me.LinkLabel49.AutoSize = True
        Me.LinkLabel49.Location = New System.Drawing.Point(12, 270)
        Me.LinkLabel49.Name = "LinkLabel49"
        Me.LinkLabel49.Size = New System.Drawing.Size(66, 13)
        Me.LinkLabel49.TabIndex = 9
        Me.LinkLabel49.TabStop = True
        Me.LinkLabel49.Text = "LinkLabel49"
        '
        'LinkLabel50
        '
        Me.LinkLabel50.AutoSize = True
        Me.LinkLabel50.Location = New System.Drawing.Point(12, 288)
        Me.LinkLabel50.Name = "LinkLabel50"
        Me.LinkLabel50.Size = New System.Drawing.Size(66, 13)
        Me.LinkLabel50.TabIndex = 10
        Me.LinkLabel50.TabStop = True
        Me.LinkLabel50.Text = "LinkLabel50"
        '
        'LinkLabel51
        '
        Me.LinkLabel51.AutoSize = True
        Me.LinkLabel51.Location = New System.Drawing.Point(12, 306)
        Me.LinkLabel51.Name = "LinkLabel51"
        Me.LinkLabel51.Size = New System.Drawing.Size(66, 13)
        Me.LinkLabel51.TabIndex = 11
        Me.LinkLabel51.TabStop = True
        Me.LinkLabel51.Text = "LinkLabel51"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Button19)
        Me.Panel2.Controls.Add(Me.Button20)
        Me.Panel2.Controls.Add(Me.Button21)
        Me.Panel2.Controls.Add(Me.Button22)
        Me.Panel2.Controls.Add(Me.Button23)
        Me.Panel2.Controls.Add(Me.Button24)
        Me.Panel2.Controls.Add(Me.Button25)
        Me.Panel2.Controls.Add(Me.Button26)
        Me.Panel2.Controls.Add(Me.Button27)
        Me.Panel2.Controls.Add(Me.Button28)
        Me.Panel2.Controls.Add(Me.Button29)
        Me.Panel2.Controls.Add(Me.Button30)
        Me.Panel2.Controls.Add(Me.Button31)
        Me.Panel2.Controls.Add(Me.Button32)
        Me.Panel2.Controls.Add(Me.Button33)
        Me.Panel2.Controls.Add(Me.Button34)
        Me.Panel2.Location = New System.Drawing.Point(140, 12)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(316, 390)
        Me.Panel2.TabIndex = 12
        '
        'Button19
        '
        Me.Button19.Location = New System.Drawing.Point(3, 3)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(150, 23)
        Me.Button19.TabIndex = 0
        Me.Button19.Text = StringLookup.GetString(-351152013)
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(158, 3)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(150, 23)
        Me.Button20.TabIndex = 1
        Me.Button20.Text = StringLookup.GetString(-351151714)
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(3, 32)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(150, 23)
        Me.Button21.TabIndex = 2
        Me.Button21.Text = StringLookup.GetString(-351151813)
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Button22
        '
        Me.Button22.Location = New System.Drawing.Point(158, 32)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(150, 23)
        Me.Button22.TabIndex = 3
        Me.Button22.Text = StringLookup.GetString(-351151784)
        Me.Button22.UseVisualStyleBackColor = True
        '
        'Button23
        '
        Me.Button23.Location = New System.Drawing.Point(3, 61)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(150, 23)
        Me.Button23.TabIndex = 4
        Me.Button23.Text = StringLookup.GetString(-351164506)
        Me.Button23.UseVisualStyleBackColor = True
        '
        'Button24
        '
        Me.Button24.Location = New System.Drawing.Point(158, 61)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(150, 23)
        Me.Button24.TabIndex = 5
        Me.Button24.Text = StringLookup.GetString(-351164435)
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Button25
        '
        Me.Button25.Location = New System.Drawing.Point(3, 90)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(150, 23)
        Me.Button25.TabIndex = 6
        Me.Button25.Text = StringLookup.GetString(-351164650)
        Me.Button25.UseVisualStyleBackColor = True
        '
        'Button26
        '
        Me.Button26.Location = New System.Drawing.Point(158, 90)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(150, 23)
        Me.Button26.TabIndex = 7
        Me.Button26.Text = StringLookup.GetString(-351164596)
        Me.Button26.UseVisualStyleBackColor = True
        '
        'Button27
        '
        Me.Button27.Location = New System.Drawing.Point(3, 119)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(150, 23)
        Me.Button27.TabIndex = 8
        Me.Button27.Text = StringLookup.GetString(-351165196)
        Me.Button27.UseVisualStyleBackColor = True
        '
        'Button28
        '
        Me.Button28.Location = New System.Drawing.Point(158, 119)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(150, 23)
        Me.Button28.TabIndex = 9
        Me.Button28.Text = StringLookup.GetString(-351165380)
        Me.Button28.UseVisualStyleBackColor = True
        '
        'Button29
        '
        Me.Button29.Location = New System.Drawing.Point(3, 148)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(150, 23)
        Me.Button29.TabIndex = 10
        Me.Button29.Text = StringLookup.GetString(-351165339)
        Me.Button29.UseVisualStyleBackColor = True
        '
        'Button30
        '
        Me.Button30.Location = New System.Drawing.Point(158, 148)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(150, 23)
        Me.Button30.TabIndex = 11
        Me.Button30.Text = StringLookup.GetString(-351165034)
        Me.Button30.UseVisualStyleBackColor = True
        '
        'Button31
        '
        Me.Button31.Location = New System.Drawing.Point(3, 177)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(150, 23)
        Me.Button31.TabIndex = 12
        Me.Button31.Text = StringLookup.GetString(-351164983)
        Me.Button31.UseVisualStyleBackColor = True
        '
        'Button32
        '
        Me.Button32.Location = New System.Drawing.Point(158, 177)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(150, 23)
        Me.Button32.TabIndex = 13
        Me.Button32.Text = StringLookup.GetString(-351165079)
        Me.Button32.UseVisualStyleBackColor = True
        '
        'Button33
        '
        Me.Button33.Location = New System.Drawing.Point(3, 206)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(150, 23)
        Me.Button33.TabIndex = 14
        Me.Button33.Text = StringLookup.GetString(-351163749)
        Me.Button33.UseVisualStyleBackColor = True
        '
        'Button34
        '
        Me.Button34.Location = New System.Drawing.Point(158, 206)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(150, 23)
        Me.Button34.TabIndex = 15
        Me.Button34.Text = StringLookup.GetString(-351163699)
        Me.Button34.UseVisualStyleBackColor = True
        '
        'ContentPanel01
        '
        Me.ContentPanel01.Controls.Add(Me.ActionButton012)
        Me.ContentPanel01.Controls.Add(Me.ActionButton022)
        Me.ContentPanel01.Controls.Add(Me.ActionButton032)
        Me.ContentPanel01.Controls.Add(Me.ActionButton042)
        Me.ContentPanel01.Controls.Add(Me.ActionButton052)
        Me.ContentPanel01.Controls.Add(Me.ActionButton062)
        Me.ContentPanel01.Controls.Add(Me.ActionButton072)
        Me.ContentPanel01.Controls.Add(Me.ActionButton082)
        Me.ContentPanel01.Controls.Add(Me.ActionButton092)
        Me.ContentPanel01.Controls.Add(Me.ActionButton102)
        Me.ContentPanel01.Controls.Add(Me.ActionButton112)
        Me.ContentPanel01.Controls.Add(Me.ActionButton122)
        Me.ContentPanel01.Controls.Add(Me.ActionButton132)
        Me.ContentPanel01.Controls.Add(Me.ActionButton142)
        Me.ContentPanel01.Controls.Add(Me.ActionButton152)
        Me.ContentPanel01.Controls.Add(Me.ActionButton162)
        Me.ContentPanel01.Controls.Add(Me.ActionButton172)
        Me.ContentPanel01.Controls.Add(Me.ActionButton182)
        Me.ContentPanel01.Controls.Add(Me.ActionButton192)
        Me.ContentPanel01.Controls.Add(Me.ActionButton202)
        Me.ContentPanel01.Controls.Add(Me.ActionButton212)
        Me.ContentPanel01.Controls.Add(Me.ActionButton222)
        Me.ContentPanel01.Controls.Add(Me.ActionButton23)
        Me.ContentPanel01.Controls.Add(Me.ActionButton24)
        Me.ContentPanel01.Controls.Add(Me.ActionButton25)
        Me.ContentPanel01.Controls.Add(Me.ActionButton26)
        Me.ContentPanel01.Location = New System.Drawing.Point(462, 12)
        Me.ContentPanel01.Name = "ContentPanel01"
        Me.ContentPanel01.Size = New System.Drawing.Size(316, 390)
        Me.ContentPanel01.TabIndex = 13
        '
        'ActionButton012
        '
        Me.ActionButton012.Location = New System.Drawing.Point(3, 3)
        Me.ActionButton012.Name = "ActionButton012"
        Me.ActionButton012.Size = New System.Drawing.Size(150, 23)
        Me.ActionButton012.TabIndex = 0
        Me.ActionButton012.Text = StringLookup.GetString(-351163808)
        Me.ActionButton012.UseVisualStyleBackColor = True
        '
        'ActionButton022
        '
        Me.ActionButton022.Location = New System.Drawing.Point(158, 3)
        Me.ActionButton022.Name = "ActionButton022"
        Me.ActionButton022.Size = New System.Drawing.Size(150, 23)
        Me.ActionButton022.TabIndex = 1
        Me.ActionButton022.Text = StringLookup.GetString(-351163478)
        Me.ActionButton022.UseVisualStyleBackColor = True
        '
        'ActionButton032
        '
        Me.ActionButton032.Location = New System.Drawing.Point(3, 32)
        Me.ActionButton032.Name = "ActionButton032"
        Me.ActionButton032.Size = New System.Drawing.Size(150, 23)
        Me.ActionButton032.TabIndex = 2
        Me.ActionButton032.Text = StringLookup.GetString(-351163434)
        Me.ActionButton032.UseVisualStyleBackColor = True
        '
        'ActionButton042
        '
        Me.ActionButton042.Location = New System.Drawing.Point(158, 32)
        Me.ActionButton042.Name = "ActionButton042"
        Me.ActionButton042.Size = New System.Drawing.Size(150, 23)
        Me.ActionButton042.TabIndex = 3
        Me.ActionButton042.Text = StringLookup.GetString(-351163636)
        Me.ActionButton042.UseVisualStyleBackColor = True
        '
        'ActionButton052
        '
        Me.ActionButton052.Location = New System.Drawing.Point(3, 61)
        Me.ActionButton052.Name = "ActionButton052"
        Me.ActionButton052.Size = New System.Drawing.Size(150, 23)
        Me.ActionButton052.TabIndex = 4
        Me.ActionButton052.Text = StringLookup.GetString(-351164235)
        Me.ActionButton052.UseVisualStyleBackColor = True
        '
        'ActionButton062
        '
        Me.ActionButton062.Location = New System.Drawing.Point(158, 61)
        Me.ActionButton062.Name = "ActionButton062"
        Me.ActionButton062.Size = New System.Drawing.Size(150, 23)
        Me.ActionButton062.TabIndex = 5
        Me.ActionButton062.Text = StringLookup.GetString(-351164161)
        Me.ActionButton062.UseVisualStyleBackColor = True
        '
        'ActionButton072
        '
        Me.ActionButton072.Location = New System.Drawing.Point(3, 90)
        Me.ActionButton072.Name = "ActionButton072"
        Me.ActionButton072.Size = New System.Drawing.Size(150, 23)
        Me.ActionButton072.TabIndex = 6
        Me.ActionButton072.Text = StringLookup.GetString(-351164394)
        Me.ActionButton072.UseVisualStyleBackColor = True
        '
        'ActionButton082
        '
        Me.ActionButton082.Location = New System.Drawing.Point(158, 90)
        Me.ActionButton082.Name = "ActionButton082"
        Me.ActionButton082.Size = New System.Drawing.Size(150, 23)
        Me.ActionButton082.TabIndex = 7
        Me.ActionButton082.Text = StringLookup.GetString(-351164338)
        Me.ActionButton082.UseVisualStyleBackColor = True
        '
        'ActionButton092
        '
        Me.ActionButton092.Location = New System.Drawing.Point(3, 119)
        Me.ActionButton092.Name = "ActionButton092"
        Me.ActionButton092.Size = New System.Drawing.Size(150, 23)
        Me.ActionButton092.TabIndex = 8
        Me.ActionButton092.Text = StringLookup.GetString(-351163928)
        Me.ActionButton092.UseVisualStyleBackColor = True
        '
        'ActionButton102
        '
        Me.ActionButton102.Location = New System.Drawing.Point(158, 119)
        Me.ActionButton102.Name = "ActionButton102"
        Me.ActionButton102.Size = New System.Drawing.Size(150, 23)
        Me.ActionButton102.TabIndex = 9
        Me.ActionButton102.Text = StringLookup.GetString(-351164145)
        Me.ActionButton102.UseVisualStyleBackColor = True
        '
        'ActionButton112
        '
        Me.ActionButton112.Location = New System.Drawing.Point(3, 148)
        Me.ActionButton112.Name = "ActionButton112"
        Me.ActionButton112.Size = New System.Drawing.Size(150, 23)
        Me.ActionButton112.TabIndex = 10
        Me.ActionButton112.Text = StringLookup.GetString(-351162712)
        Me.ActionButton112.UseVisualStyleBackColor = True
        '
        'ActionButton122
        '
        Me.ActionButton122.Location = New System.Drawing.Point(158, 148)
        Me.ActionButton122.Name = "ActionButton122"
        Me.ActionButton122.Size = New System.Drawing.Size(150, 23)
        Me.ActionButton122.TabIndex = 11
        Me.ActionButton122.Text = StringLookup.GetString(-351162687)
        Me.ActionButton122.UseVisualStyleBackColor = True
        '
        'ActionButton132
        '
        Me.ActionButton132.Location = New System.Drawing.Point(3, 177)
        Me.ActionButton132.Name = "ActionButton132"
        Me.ActionButton132.Size = New System.Drawing.Size(150, 23)
        Me.ActionButton132.TabIndex = 12
        Me.ActionButton132.Text = StringLookup.GetString(-351162761)
        Me.ActionButton132.UseVisualStyleBackColor = True
        '
        'ActionButton142
        '
        Me.ActionButton142.Location = New System.Drawing.Point(158, 177)
        Me.ActionButton142.Name = "ActionButton142"
        Me.ActionButton142.Size = New System.Drawing.Size(150, 23)
        Me.ActionButton142.TabIndex = 13
        Me.ActionButton142.Text = StringLookup.GetString(-351162439)
        Me.ActionButton142.UseVisualStyleBackColor = True
        '
        'ActionButton152
        '
        Me.ActionButton152.Location = New System.Drawing.Point(3, 206)
        Me.ActionButton152.Name = "ActionButton152"
        Me.ActionButton152.Size = New System.Drawing.Size(150, 23)
        Me.ActionButton152.TabIndex = 14
        Me.ActionButton152.Text = StringLookup.GetString(-351162392)
        Me.ActionButton152.UseVisualStyleBackColor = True
        '
        'ActionButton162
        '
        Me.ActionButton162.Location = New System.Drawing.Point(158, 206)
        Me.ActionButton162.Name = "ActionButton162"
        Me.ActionButton162.Size = New System.Drawing.Size(150, 23)
        Me.ActionButton162.TabIndex = 15
        Me.ActionButton162.Text = StringLookup.GetString(-351162622)
        Me.ActionButton162.UseVisualStyleBackColor = True
        '
        'ActionButton172
        '
        Me.ActionButton172.Location = New System.Drawing.Point(3, 235)
        Me.ActionButton172.Name = "ActionButton172"
        Me.ActionButton172.Size = New System.Drawing.Size(150, 23)
        Me.ActionButton172.TabIndex = 16
        Me.ActionButton172.Text = StringLookup.GetString(-351162545)
        Me.ActionButton172.UseVisualStyleBackColor = True
        '
        'ActionButton182
        '
        Me.ActionButton182.Location = New System.Drawing.Point(158, 235)
        Me.ActionButton182.Name = "ActionButton182"
        Me.ActionButton182.Size = New System.Drawing.Size(150, 23)
        Me.ActionButton182.TabIndex = 17
        Me.ActionButton182.Text = StringLookup.GetString(-351163139)
        Me.ActionButton182.UseVisualStyleBackColor = True
        '
        'ActionButton192
        '
        Me.ActionButton192.Location = New System.Drawing.Point(3, 264)
        Me.ActionButton192.Name = "ActionButton192"
        Me.ActionButton192.Size = New System.Drawing.Size(150, 23)
        Me.ActionButton192.TabIndex = 18
        Me.ActionButton192.Text = StringLookup.GetString(-351163350)
        Me.ActionButton192.UseVisualStyleBackColor = True
        '
        'ActionButton202
        '
        Me.ActionButton202.Location = New System.Drawing.Point(158, 264)
        Me.ActionButton202.Name = "ActionButton202"
        Me.ActionButton202.Size = New System.Drawing.Size(150, 23)
        Me.ActionButton202.TabIndex = 19
        Me.ActionButton202.Text = StringLookup.GetString(-351163322)
        Me.ActionButton202.UseVisualStyleBackColor = True
        '
        'ActionButton212
        '
        Me.ActionButton212.Location = New System.Drawing.Point(3, 293)
        Me.ActionButton212.Name = "ActionButton212"
        Me.ActionButton212.Size = New System.Drawing.Size(150, 23)
        Me.ActionButton212.TabIndex = 20
        Me.ActionButton212.Text = StringLookup.GetString(-351162907)
        Me.ActionButton212.UseVisualStyleBackColor = True
        '
        'ActionButton222
        '
        Me.ActionButton222.Location = New System.Drawing.Point(158, 293)
        Me.ActionButton222.Name = "ActionButton222"
        Me.ActionButton222.Size = New System.Drawing.Size(150, 23)
        Me.ActionButton222.TabIndex = 21
        Me.ActionButton222.Text = StringLookup.GetString(-351163122)
        Me.ActionButton222.UseVisualStyleBackColor = True
        '
        'ActionButton23
        '
        Me.ActionButton23.Location = New System.Drawing.Point(3, 322)
        Me.ActionButton23.Name = "ActionButton23"
        Me.ActionButton23.Size = New System.Drawing.Size(150, 23)
        Me.ActionButton23.TabIndex = 22
        Me.ActionButton23.Text = StringLookup.GetString(-351161685)
        Me.ActionButton23.UseVisualStyleBackColor = True
        '
        'ActionButton24
        '
        Me.ActionButton24.Location = New System.Drawing.Point(158, 322)
        Me.ActionButton24.Name = "ActionButton24"
        Me.ActionButton24.Size = New System.Drawing.Size(150, 23)
        Me.ActionButton24.TabIndex = 23
        Me.ActionButton24.Text = StringLookup.GetString(-351161655)
        Me.ActionButton24.UseVisualStyleBackColor = True
        '
        'ActionButton25
        '
        Me.ActionButton25.Location = New System.Drawing.Point(3, 351)
        Me.ActionButton25.Name = "ActionButton25"
        Me.ActionButton25.Size = New System.Drawing.Size(150, 23)
        Me.ActionButton25.TabIndex = 24
        Me.ActionButton25.Text = StringLookup.GetString(-351161754)
        Me.ActionButton25.UseVisualStyleBackColor = True
        '
        'ActionButton26
        '
        Me.ActionButton26.Location = New System.Drawing.Point(158, 351)
        Me.ActionButton26.Name = "ActionButton26"
        Me.ActionButton26.Size = New System.Drawing.Size(150, 23)
        Me.ActionButton26.TabIndex = 25
        Me.ActionButton26.Text = StringLookup.GetString(-351161467)
        Me.ActionButton26.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Location = New System.Drawing.Point(140, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(316, 390)
        Me.Panel1.TabIndex = 14
        '
        'ContentPanel02
        '
        Me.ContentPanel02.Location = New System.Drawing.Point(462, 12)
        Me.ContentPanel02.Name = "ContentPanel02"
        Me.ContentPanel02.Size = New System.Drawing.Size(316, 390)
        Me.ContentPanel02.TabIndex = 15
        '
        'ContentPanel2
        '
        Me.ContentPanel2.Location = New System.Drawing.Point(140, 12)
        Me.ContentPanel2.Name = "ContentPanel2"
        Me.ContentPanel2.Size = New System.Drawing.Size(316, 390)
        Me.ContentPanel2.TabIndex = 16
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(790, 414)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.LinkLabel49)
        Me.Controls.Add(Me.LinkLabel50)
        Me.Controls.Add(Me.LinkLabel51)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.ContentPanel01)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ContentPanel02)
        Me.Controls.Add(Me.ContentPanel2)
        Me.KeyPreview = True
        Me.Name = "Form1"
        Me.Text = StringLookup.GetString(-351156700)
        Me.Panel2.ResumeLayout(False)
        Me.ContentPanel01.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()
        AddHandler Me.TextBox5.TextChanged, AddressOf Me.ParseMainText
        AddHandler Me.Button1.Click, AddressOf Me.ValidateAndOpenForm
        AddHandler Me.Button2.Click, AddressOf Me.ShowAboutMessage
        AddHandler Me.Button3.Click, AddressOf Me.ShowHelpMessage
        AddHandler Me.Button4.Click, AddressOf Me.OpenGioForm
        AddHandler Me.LinkLabel49.LinkClicked, AddressOf Me.OpenLinkFromLabel
        AddHandler Me.LinkLabel50.LinkClicked, AddressOf Me.OpenLinkLabelA
        AddHandler Me.LinkLabel51.LinkClicked, AddressOf Me.OpenLinkLabelB
        AddHandler Me.Button19.Click, AddressOf Me.ShowSummaryOne
        AddHandler Me.Button20.Click, AddressOf Me.ShowSummaryTwo
        AddHandler Me.Button21.Click, AddressOf Me.ShowSummaryThree
        AddHandler Me.Button22.Click, AddressOf Me.ShowSummaryFour
        AddHandler Me.Button23.Click, AddressOf Me.ShowReportPart01
        AddHandler Me.Button24.Click, AddressOf Me.ShowReportPart02
        AddHandler Me.Button25.Click, AddressOf Me.ShowReportPart03
        AddHandler Me.Button26.Click, AddressOf Me.ShowReportPart04
        AddHandler Me.Button27.Click, AddressOf Me.ShowReportPart05
        AddHandler Me.Button28.Click, AddressOf Me.ShowReportPart06
        AddHandler Me.Button29.Click, AddressOf Me.ShowReportPart07
        AddHandler Me.Button30.Click, AddressOf Me.ShowReportPart08
        AddHandler Me.Button31.Click, AddressOf Me.ShowReportPart09
        AddHandler Me.Button32.Click, AddressOf Me.ShowReportPart10
        AddHandler Me.Button33.Click, AddressOf Me.ShowReportPart11
        AddHandler Me.Button34.Click, AddressOf Me.ShowReportPart12
        AddHandler Me.ActionButton012.Click, AddressOf Me.ShowReportPart13
        AddHandler Me.ActionButton022.Click, AddressOf Me.ShowReportPart14
        AddHandler Me.ActionButton032.Click, AddressOf Me.ShowReportPart15
        AddHandler Me.ActionButton042.Click, AddressOf Me.ShowReportPart16
        AddHandler Me.ActionButton052.Click, AddressOf Me.ShowReportPart17
        AddHandler Me.ActionButton062.Click, AddressOf Me.ShowReportPart18
        AddHandler Me.ActionButton072.Click, AddressOf Me.ShowReportPart19
        AddHandler Me.ActionButton082.Click, AddressOf Me.ShowReportPart20
        AddHandler Me.ActionButton092.Click, AddressOf Me.ShowReportPart21
        AddHandler Me.ActionButton102.Click, AddressOf Me.ShowReportPart22
        AddHandler Me.ActionButton112.Click, AddressOf Me.ShowReportPart23
        AddHandler Me.ActionButton122.Click, AddressOf Me.ShowReportPart24
        AddHandler Me.ActionButton132.Click, AddressOf Me.ShowReportPart25
        AddHandler Me.ActionButton142.Click, AddressOf Me.ShowReportPart26
        AddHandler Me.ActionButton152.Click, AddressOf Me.ShowReportPart27
        AddHandler Me.ActionButton162.Click, AddressOf Me.ShowReportPart28
        AddHandler Me.ActionButton172.Click, AddressOf Me.ShowReportPart29
        AddHandler Me.ActionButton182.Click, AddressOf Me.ShowReportPart30
        AddHandler Me.ActionButton192.Click, AddressOf Me.ShowReportPart31
        AddHandler Me.ActionButton202.Click, AddressOf Me.ShowReportPart32
        AddHandler Me.ActionButton212.Click, AddressOf Me.ShowReportPart33
        AddHandler Me.ActionButton222.Click, AddressOf Me.ShowReportPart34
        AddHandler Me.ActionButton23.Click, AddressOf Me.ShowReportPart35
        AddHandler Me.ActionButton24.Click, AddressOf Me.ShowReportPart36
        AddHandler Me.ActionButton25.Click, AddressOf Me.ShowReportPart37
        AddHandler Me.ActionButton26.Click, AddressOf Me.ShowReportPart38

    End Sub

    Friend WithEvents CellLabel01 As System.Windows.Forms.Label
    Friend WithEvents CellLabel02 As System.Windows.Forms.Label
    Friend WithEvents ActionButton012 As System.Windows.Forms.Button
    Friend WithEvents CellLabel03 As System.Windows.Forms.Label
    Friend WithEvents ActionButton022 As System.Windows.Forms.Button
    Friend WithEvents CellLabel04 As System.Windows.Forms.Label
    Friend WithEvents ActionButton032 As System.Windows.Forms.Button
    Friend WithEvents CellLabel05 As System.Windows.Forms.Label
    Friend WithEvents ActionButton042 As System.Windows.Forms.Button
    Friend WithEvents CellLabel06 As System.Windows.Forms.Label
    Friend WithEvents ActionButton052 As System.Windows.Forms.Button
    Friend WithEvents CellLabel07 As System.Windows.Forms.Label
    Friend WithEvents CellLabel08 As System.Windows.Forms.Label
    Friend WithEvents ActionButton062 As System.Windows.Forms.Button
    Friend WithEvents CellLabel09 As System.Windows.Forms.Label
    Friend WithEvents CellLabel10 As System.Windows.Forms.Label
    Friend WithEvents ActionButton072 As System.Windows.Forms.Button
    Friend WithEvents ActionButton082 As System.Windows.Forms.Button
    Friend WithEvents ActionButton092 As System.Windows.Forms.Button
    Friend WithEvents ActionButton102 As System.Windows.Forms.Button
    Friend WithEvents ActionButton112 As System.Windows.Forms.Button
    Friend WithEvents ActionButton122 As System.Windows.Forms.Button
    Friend WithEvents ActionButton132 As System.Windows.Forms.Button
    Friend WithEvents CellLabel11 As System.Windows.Forms.Label
    Friend WithEvents CellLabel12 As System.Windows.Forms.Label
    Friend WithEvents CellLabel13 As System.Windows.Forms.Label
    Friend WithEvents CellLabel14 As System.Windows.Forms.Label
    Friend WithEvents CellLabel15 As System.Windows.Forms.Label
    Friend WithEvents CellLabel16 As System.Windows.Forms.Label
    Friend WithEvents CellLabel17 As System.Windows.Forms.Label
    Friend WithEvents CellLabel18 As System.Windows.Forms.Label
    Friend WithEvents CellLabel19 As System.Windows.Forms.Label
    Friend WithEvents ActionButton142 As System.Windows.Forms.Button
    Friend WithEvents CellLabel20 As System.Windows.Forms.Label
    Friend WithEvents CellLabel21 As System.Windows.Forms.Label
    Friend WithEvents ActionButton152 As System.Windows.Forms.Button
    Friend WithEvents CellLabel22 As System.Windows.Forms.Label
    Friend WithEvents CellLabel23 As System.Windows.Forms.Label
    Friend WithEvents CellLabel24 As System.Windows.Forms.Label
    Friend WithEvents CellLabel25 As System.Windows.Forms.Label
    Friend WithEvents ContentPanel01 As System.Windows.Forms.Panel
    Friend WithEvents ContentPanel02 As System.Windows.Forms.Panel
    Friend WithEvents ContentPanel2 As System.Windows.Forms.Panel
    Friend WithEvents ActionButton162 As System.Windows.Forms.Button
    Friend WithEvents ActionButton172 As System.Windows.Forms.Button
    Friend WithEvents CellLabel26 As System.Windows.Forms.Label
    Friend WithEvents ActionButton182 As System.Windows.Forms.Button
    Friend WithEvents CellLabel27 As System.Windows.Forms.Label
    Friend WithEvents ActionButton192 As System.Windows.Forms.Button
    Friend WithEvents CellLabel28 As System.Windows.Forms.Label
    Friend WithEvents ActionButton202 As System.Windows.Forms.Button
    Friend WithEvents CellLabel29 As System.Windows.Forms.Label
    Friend WithEvents ActionButton212 As System.Windows.Forms.Button
    Friend WithEvents CellLabel30 As System.Windows.Forms.Label
    Friend WithEvents ActionButton222 As System.Windows.Forms.Button
    Friend WithEvents CellLabel31 As System.Windows.Forms.Label
    Friend WithEvents ActionButton23 As System.Windows.Forms.Button
    Friend WithEvents ActionButton24 As System.Windows.Forms.Button
    Friend WithEvents ActionButton25 As System.Windows.Forms.Button
    Friend WithEvents CellLabel32 As System.Windows.Forms.Label
    Friend WithEvents ActionButton26 As System.Windows.Forms.Button
    Friend WithEvents CellLabel33 As System.Windows.Forms.Label
    Friend WithEvents CellLabel34 As System.Windows.Forms.Label
    Friend WithEvents ActionButton27 As System.Windows.Forms.Button
    Friend WithEvents ActionButton28 As System.Windows.Forms.Button
    Friend WithEvents CellLabel35 As System.Windows.Forms.Label
    Friend WithEvents CellLabel36 As System.Windows.Forms.Label
    Friend WithEvents CellLabel37 As System.Windows.Forms.Label
    Friend WithEvents ActionButton29 As System.Windows.Forms.Button
    Friend WithEvents LinkLabel49 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel50 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel51 As System.Windows.Forms.LinkLabel

End Class
