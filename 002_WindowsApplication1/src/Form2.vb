<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel01 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel03 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel02 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel6 = New System.Windows.Forms.LinkLabel
        Me.StatusLink = New System.Windows.Forms.LinkLabel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.ContentPanel = New System.Windows.Forms.Panel
        Me.MainPanel = New System.Windows.Forms.Panel
        Me.Panel02 = New System.Windows.Forms.Panel
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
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
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.ContentPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(12, 12)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(120, 20)
        Me.TextBox1.TabIndex = 0
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(140, 12)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(120, 20)
        Me.TextBox5.TabIndex = 1
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(268, 12)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(120, 20)
        Me.TextBox2.TabIndex = 2
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(396, 12)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(120, 20)
        Me.TextBox4.TabIndex = 3
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(524, 12)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(120, 20)
        Me.TextBox3.TabIndex = 4
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(12, 40)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(60, 13)
        Me.LinkLabel1.TabIndex = 5
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "LinkLabel1"
        '
        'LinkLabel01
        '
        Me.LinkLabel01.AutoSize = True
        Me.LinkLabel01.Location = New System.Drawing.Point(140, 40)
        Me.LinkLabel01.Name = "LinkLabel01"
        Me.LinkLabel01.Size = New System.Drawing.Size(66, 13)
        Me.LinkLabel01.TabIndex = 6
        Me.LinkLabel01.TabStop = True
        Me.LinkLabel01.Text = "LinkLabel01"
        Me.LinkLabel01.Visible = False
        '
        'LinkLabel03
        '
        Me.LinkLabel03.AutoSize = True
        Me.LinkLabel03.Location = New System.Drawing.Point(212, 40)
        Me.LinkLabel03.Name = "LinkLabel03"
        Me.LinkLabel03.Size = New System.Drawing.Size(66, 13)
        Me.LinkLabel03.TabIndex = 7
        Me.LinkLabel03.TabStop = True
        Me.LinkLabel03.Text = "LinkLabel03"
        Me.LinkLabel03.Visible = False
        '
        'LinkLabel02
        '
        Me.LinkLabel02.AutoSize = True
        Me.LinkLabel02.Location = New System.Drawing.Point(284, 40)
        Me.LinkLabel02.Name = "LinkLabel02"
        Me.LinkLabel02.Size = New System.Drawing.Size(66, 13)
        Me.LinkLabel02.TabIndex = 8
        Me.LinkLabel02.TabStop = True
        Me.LinkLabel02.Text = "LinkLabel02"
        Me.LinkLabel02.Visible = False
        '
        'LinkLabel6
        '
        Me.LinkLabel6.AutoSize = True
        Me.LinkLabel6.Location = New System.Drawing.Point(396, 40)
        Me.LinkLabel6.Name = "LinkLabel6"
        Me.LinkLabel6.Size = New System.Drawing.Size(78, 13)
        Me.LinkLabel6.TabIndex = 9
        Me.LinkLabel6.TabStop = True
        Me.LinkLabel6.Text = "LinkLabel6"
        '
        'StatusLink
        '
        Me.StatusLink.AutoSize = True
        Me.StatusLink.Location = New System.Drawing.Point(480, 40)
        Me.StatusLink.Name = "StatusLink"
        Me.StatusLink.Size = New System.Drawing.Size(60, 13)
        Me.StatusLink.TabIndex = 10
        Me.StatusLink.TabStop = True
        Me.StatusLink.Text = "StatusLink"
        Me.StatusLink.Visible = False
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Button1)
        Me.Panel3.Controls.Add(Me.Button2)
        Me.Panel3.Controls.Add(Me.Button3)
        Me.Panel3.Controls.Add(Me.Button4)
        Me.Panel3.Controls.Add(Me.Button5)
        Me.Panel3.Controls.Add(Me.Button6)
        Me.Panel3.Controls.Add(Me.Button7)
        Me.Panel3.Controls.Add(Me.Button8)
        Me.Panel3.Controls.Add(Me.Button9)
        Me.Panel3.Controls.Add(Me.Button10)
        Me.Panel3.Controls.Add(Me.Button11)
        Me.Panel3.Controls.Add(Me.Button12)
        Me.Panel3.Controls.Add(Me.Button13)
        Me.Panel3.Controls.Add(Me.Button14)
        Me.Panel3.Controls.Add(Me.Button15)
        Me.Panel3.Controls.Add(Me.Button16)
        Me.Panel3.Controls.Add(Me.Button17)
        Me.Panel3.Controls.Add(Me.Button18)
        Me.Panel3.Controls.Add(Me.Button19)
        Me.Panel3.Controls.Add(Me.Button20)
        Me.Panel3.Controls.Add(Me.Button21)
        Me.Panel3.Controls.Add(Me.Button22)
        Me.Panel3.Controls.Add(Me.Button23)
        Me.Panel3.Controls.Add(Me.Button24)
        Me.Panel3.Controls.Add(Me.Button25)
        Me.Panel3.Controls.Add(Me.Button26)
        Me.Panel3.Controls.Add(Me.Button27)
        Me.Panel3.Controls.Add(Me.Button28)
        Me.Panel3.Controls.Add(Me.Button29)
        Me.Panel3.Controls.Add(Me.Button30)
        Me.Panel3.Controls.Add(Me.Button31)
        Me.Panel3.Controls.Add(Me.Button32)
        Me.Panel3.Controls.Add(Me.Button33)
        Me.Panel3.Controls.Add(Me.Button34)
        Me.Panel3.Controls.Add(Me.Button35)
        Me.Panel3.Controls.Add(Me.Button36)
        Me.Panel3.Location = New System.Drawing.Point(12, 64)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(330, 240)
        Me.Panel3.TabIndex = 11
        Me.Panel3.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(3, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = StringLookup.GetString(-351156425)
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(83, 3)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = StringLookup.GetString(-351156360)
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(163, 3)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = StringLookup.GetString(-351157061)
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(243, 3)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 3
        Me.Button4.Text = StringLookup.GetString(-351157013)
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(3, 29)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 4
        Me.Button5.Text = StringLookup.GetString(-351157203)
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(83, 29)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 23)
        Me.Button6.TabIndex = 5
        Me.Button6.Text = StringLookup.GetString(-351157137)
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(163, 29)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(75, 23)
        Me.Button7.TabIndex = 6
        Me.Button7.Text = StringLookup.GetString(-351156845)
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(243, 29)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(75, 23)
        Me.Button8.TabIndex = 7
        Me.Button8.Text = StringLookup.GetString(-351156772)
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(3, 55)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(75, 23)
        Me.Button9.TabIndex = 8
        Me.Button9.Text = StringLookup.GetString(-351156984)
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(83, 55)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(75, 23)
        Me.Button10.TabIndex = 9
        Me.Button10.Text = StringLookup.GetString(-351155552)
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(163, 55)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(75, 23)
        Me.Button11.TabIndex = 10
        Me.Button11.Text = StringLookup.GetString(-351155477)
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(243, 55)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(75, 23)
        Me.Button12.TabIndex = 11
        Me.Button12.Text = StringLookup.GetString(-351155690)
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(3, 81)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(75, 23)
        Me.Button13.TabIndex = 12
        Me.Button13.Text = StringLookup.GetString(-351155648)
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(83, 81)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(75, 23)
        Me.Button14.TabIndex = 13
        Me.Button14.Text = StringLookup.GetString(-351155321)
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(163, 81)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(75, 23)
        Me.Button15.TabIndex = 14
        Me.Button15.Text = StringLookup.GetString(-351155408)
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(243, 81)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(75, 23)
        Me.Button16.TabIndex = 15
        Me.Button16.Text = StringLookup.GetString(-351155354)
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(3, 107)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(75, 23)
        Me.Button17.TabIndex = 16
        Me.Button17.Text = StringLookup.GetString(-351156050)
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(83, 107)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(75, 23)
        Me.Button18.TabIndex = 17
        Me.Button18.Text = StringLookup.GetString(-351156010)
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.Location = New System.Drawing.Point(163, 107)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(75, 23)
        Me.Button19.TabIndex = 18
        Me.Button19.Text = StringLookup.GetString(-351156196)
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(243, 107)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(75, 23)
        Me.Button20.TabIndex = 19
        Me.Button20.Text = StringLookup.GetString(-351156155)
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(3, 133)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(75, 23)
        Me.Button21.TabIndex = 20
        Me.Button21.Text = StringLookup.GetString(-351155826)
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Button22
        '
        Me.Button22.Location = New System.Drawing.Point(83, 133)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(75, 23)
        Me.Button22.TabIndex = 21
        Me.Button22.Text = StringLookup.GetString(-351155933)
        Me.Button22.UseVisualStyleBackColor = True
        '
        'Button23
        '
        Me.Button23.Location = New System.Drawing.Point(163, 133)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(75, 23)
        Me.Button23.TabIndex = 22
        Me.Button23.Text = StringLookup.GetString(-351155860)
        Me.Button23.UseVisualStyleBackColor = True
        '
        'Button24
        '
        Me.Button24.Location = New System.Drawing.Point(243, 133)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(75, 23)
        Me.Button24.TabIndex = 23
        Me.Button24.Text = StringLookup.GetString(-351154538)
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Button25
        '
        Me.Button25.Location = New System.Drawing.Point(3, 159)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(75, 23)
        Me.Button25.TabIndex = 24
        Me.Button25.Text = StringLookup.GetString(-351154496)
        Me.Button25.UseVisualStyleBackColor = True
        '
        'Button26
        '
        Me.Button26.Location = New System.Drawing.Point(83, 159)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(75, 23)
        Me.Button26.TabIndex = 25
        Me.Button26.Text = StringLookup.GetString(-351154677)
        Me.Button26.UseVisualStyleBackColor = True
        '
        'Button27
        '
        Me.Button27.Location = New System.Drawing.Point(163, 159)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(75, 23)
        Me.Button27.TabIndex = 26
        Me.Button27.Text = StringLookup.GetString(-351154248)
        Me.Button27.UseVisualStyleBackColor = True
        '
        'Button28
        '
        Me.Button28.Location = New System.Drawing.Point(243, 159)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(75, 23)
        Me.Button28.TabIndex = 27
        Me.Button28.Text = StringLookup.GetString(-351154222)
        Me.Button28.UseVisualStyleBackColor = True
        '
        'Button29
        '
        Me.Button29.Location = New System.Drawing.Point(3, 185)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(75, 23)
        Me.Button29.TabIndex = 28
        Me.Button29.Text = StringLookup.GetString(-351154402)
        Me.Button29.UseVisualStyleBackColor = True
        '
        'Button30
        '
        Me.Button30.Location = New System.Drawing.Point(83, 185)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(75, 23)
        Me.Button30.TabIndex = 29
        Me.Button30.Text = StringLookup.GetString(-351154358)
        Me.Button30.UseVisualStyleBackColor = True
        '
        'Button31
        '
        Me.Button31.Location = New System.Drawing.Point(163, 185)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(75, 23)
        Me.Button31.TabIndex = 30
        Me.Button31.Text = StringLookup.GetString(-351154955)
        Me.Button31.UseVisualStyleBackColor = True
        '
        'Button32
        '
        Me.Button32.Location = New System.Drawing.Point(243, 185)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(75, 23)
        Me.Button32.TabIndex = 31
        Me.Button32.Text = StringLookup.GetString(-351155158)
        Me.Button32.UseVisualStyleBackColor = True
        '
        'Button33
        '
        Me.Button33.Location = New System.Drawing.Point(3, 211)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(75, 23)
        Me.Button33.TabIndex = 32
        Me.Button33.Text = StringLookup.GetString(-351155135)
        Me.Button33.UseVisualStyleBackColor = True
        '
        'Button34
        '
        Me.Button34.Location = New System.Drawing.Point(83, 211)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(75, 23)
        Me.Button34.TabIndex = 33
        Me.Button34.Text = StringLookup.GetString(-351154715)
        Me.Button34.UseVisualStyleBackColor = True
        '
        'Button35
        '
        Me.Button35.Location = New System.Drawing.Point(163, 211)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(75, 23)
        Me.Button35.TabIndex = 34
        Me.Button35.Text = StringLookup.GetString(-351154917)
        Me.Button35.UseVisualStyleBackColor = True
        '
        'Button36
        '
        Me.Button36.Location = New System.Drawing.Point(243, 211)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(75, 23)
        Me.Button36.TabIndex = 35
        Me.Button36.Text = StringLookup.GetString(-351153487)
        Me.Button36.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Button37)
        Me.Panel2.Controls.Add(Me.Button38)
        Me.Panel2.Controls.Add(Me.Button39)
        Me.Panel2.Controls.Add(Me.Button40)
        Me.Panel2.Controls.Add(Me.Button41)
        Me.Panel2.Controls.Add(Me.Button42)
        Me.Panel2.Controls.Add(Me.Button43)
        Me.Panel2.Controls.Add(Me.Button44)
        Me.Panel2.Controls.Add(Me.Button45)
        Me.Panel2.Controls.Add(Me.Button46)
        Me.Panel2.Controls.Add(Me.Button47)
        Me.Panel2.Controls.Add(Me.Button48)
        Me.Panel2.Controls.Add(Me.Button49)
        Me.Panel2.Controls.Add(Me.Button50)
        Me.Panel2.Controls.Add(Me.Button51)
        Me.Panel2.Controls.Add(Me.Button52)
        Me.Panel2.Controls.Add(Me.Button53)
        Me.Panel2.Controls.Add(Me.Button54)
        Me.Panel2.Controls.Add(Me.Button55)
        Me.Panel2.Controls.Add(Me.Button56)
        Me.Panel2.Controls.Add(Me.Button57)
        Me.Panel2.Controls.Add(Me.Button58)
        Me.Panel2.Controls.Add(Me.Button59)
        Me.Panel2.Controls.Add(Me.Button60)
        Me.Panel2.Location = New System.Drawing.Point(352, 64)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(330, 240)
        Me.Panel2.TabIndex = 12
        Me.Panel2.Visible = False
        '
        'Button37
        '
        Me.Button37.Location = New System.Drawing.Point(3, 3)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(75, 23)
        Me.Button37.TabIndex = 0
        Me.Button37.Text = StringLookup.GetString(-351153436)
        Me.Button37.UseVisualStyleBackColor = True
        '
        'Button38
        '
        Me.Button38.Location = New System.Drawing.Point(83, 3)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(75, 23)
        Me.Button38.TabIndex = 1
        Me.Button38.Text = StringLookup.GetString(-351153647)
        Me.Button38.UseVisualStyleBackColor = True
        '
        'Button39
        '
        Me.Button39.Location = New System.Drawing.Point(163, 3)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(75, 23)
        Me.Button39.TabIndex = 2
        Me.Button39.Text = StringLookup.GetString(-351153599)
        Me.Button39.UseVisualStyleBackColor = True
        '
        'Button40
        '
        Me.Button40.Location = New System.Drawing.Point(243, 3)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(75, 23)
        Me.Button40.TabIndex = 3
        Me.Button40.Text = StringLookup.GetString(-351153157)
        Me.Button40.UseVisualStyleBackColor = True
        '
        'Button41
        '
        Me.Button41.Location = New System.Drawing.Point(3, 29)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(75, 23)
        Me.Button41.TabIndex = 4
        Me.Button41.Text = StringLookup.GetString(-351153367)
        Me.Button41.UseVisualStyleBackColor = True
        '
        'Button42
        '
        Me.Button42.Location = New System.Drawing.Point(83, 29)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(75, 23)
        Me.Button42.TabIndex = 5
        Me.Button42.Text = StringLookup.GetString(-351153320)
        Me.Button42.UseVisualStyleBackColor = True
        '
        'Button43
        '
        Me.Button43.Location = New System.Drawing.Point(163, 29)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(75, 23)
        Me.Button43.TabIndex = 6
        Me.Button43.Text = StringLookup.GetString(-351154041)
        Me.Button43.UseVisualStyleBackColor = True
        '
        'Button44
        '
        Me.Button44.Location = New System.Drawing.Point(243, 29)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(75, 23)
        Me.Button44.TabIndex = 7
        Me.Button44.Text = StringLookup.GetString(-351154119)
        Me.Button44.UseVisualStyleBackColor = True
        '
        'Button45
        '
        Me.Button45.Location = New System.Drawing.Point(3, 55)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(75, 23)
        Me.Button45.TabIndex = 8
        Me.Button45.Text = StringLookup.GetString(-351154066)
        Me.Button45.UseVisualStyleBackColor = True
        '
        'Button46
        '
        Me.Button46.Location = New System.Drawing.Point(83, 55)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(75, 23)
        Me.Button46.TabIndex = 9
        Me.Button46.Text = StringLookup.GetString(-351153779)
        Me.Button46.UseVisualStyleBackColor = True
        '
        'Button47
        '
        Me.Button47.Location = New System.Drawing.Point(163, 55)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(75, 23)
        Me.Button47.TabIndex = 10
        Me.Button47.Text = StringLookup.GetString(-351153888)
        Me.Button47.UseVisualStyleBackColor = True
        '
        'Button48
        '
        Me.Button48.Location = New System.Drawing.Point(243, 55)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(75, 23)
        Me.Button48.TabIndex = 11
        Me.Button48.Text = StringLookup.GetString(-351153836)
        Me.Button48.UseVisualStyleBackColor = True
        '
        'Button49
        '
        Me.Button49.Location = New System.Drawing.Point(3, 81)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(75, 23)
        Me.Button49.TabIndex = 12
        Me.Button49.Text = StringLookup.GetString(-351152506)
        Me.Button49.UseVisualStyleBackColor = True
        '
        'Button50
        '
        Me.Button50.Location = New System.Drawing.Point(83, 81)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(75, 23)
        Me.Button50.TabIndex = 13
        Me.Button50.Text = StringLookup.GetString(-351152589)
        Me.Button50.UseVisualStyleBackColor = True
        '
        'Button51
        '
        Me.Button51.Location = New System.Drawing.Point(163, 81)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(75, 23)
        Me.Button51.TabIndex = 14
        Me.Button51.Text = StringLookup.GetString(-351152542)
        Me.Button51.UseVisualStyleBackColor = True
        '
        'Button52
        '
        Me.Button52.Location = New System.Drawing.Point(243, 81)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(75, 23)
        Me.Button52.TabIndex = 15
        Me.Button52.Text = StringLookup.GetString(-351152228)
        Me.Button52.UseVisualStyleBackColor = True
        '
        'Button53
        '
        Me.Button53.Location = New System.Drawing.Point(3, 107)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(75, 23)
        Me.Button53.TabIndex = 16
        Me.Button53.Text = StringLookup.GetString(-351152183)
        Me.Button53.UseVisualStyleBackColor = True
        '
        'Button54
        '
        Me.Button54.Location = New System.Drawing.Point(83, 107)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(75, 23)
        Me.Button54.TabIndex = 17
        Me.Button54.Text = StringLookup.GetString(-351152265)
        Me.Button54.UseVisualStyleBackColor = True
        '
        'Button55
        '
        Me.Button55.Location = New System.Drawing.Point(163, 107)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(75, 23)
        Me.Button55.TabIndex = 18
        Me.Button55.Text = StringLookup.GetString(-351152979)
        Me.Button55.UseVisualStyleBackColor = True
        '
        'Button56
        '
        Me.Button56.Location = New System.Drawing.Point(243, 107)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(75, 23)
        Me.Button56.TabIndex = 19
        Me.Button56.Text = StringLookup.GetString(-351152933)
        Me.Button56.UseVisualStyleBackColor = True
        '
        'Button57
        '
        Me.Button57.Location = New System.Drawing.Point(3, 133)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(75, 23)
        Me.Button57.TabIndex = 20
        Me.Button57.Text = StringLookup.GetString(-351153140)
        Me.Button57.UseVisualStyleBackColor = True
        '
        'Button58
        '
        Me.Button58.Location = New System.Drawing.Point(83, 133)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(75, 23)
        Me.Button58.TabIndex = 21
        Me.Button58.Text = StringLookup.GetString(-351152727)
        Me.Button58.UseVisualStyleBackColor = True
        '
        'Button59
        '
        Me.Button59.Location = New System.Drawing.Point(163, 133)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(75, 23)
        Me.Button59.TabIndex = 22
        Me.Button59.Text = StringLookup.GetString(-351152679)
        Me.Button59.UseVisualStyleBackColor = True
        '
        'Button60
        '
        Me.Button60.Location = New System.Drawing.Point(243, 133)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(75, 23)
        Me.Button60.TabIndex = 23
        Me.Button60.Text = StringLookup.GetString(-351152887)
        Me.Button60.UseVisualStyleBackColor = True
        '
        'ContentPanel
        '
        Me.ContentPanel.Controls.Add(Me.Button61)
        Me.ContentPanel.Controls.Add(Me.Button62)
        Me.ContentPanel.Controls.Add(Me.Button63)
        Me.ContentPanel.Controls.Add(Me.Button64)
        Me.ContentPanel.Location = New System.Drawing.Point(12, 64)
        Me.ContentPanel.Name = "ContentPanel"
        Me.ContentPanel.Size = New System.Drawing.Size(330, 240)
        Me.ContentPanel.TabIndex = 13
        Me.ContentPanel.Visible = False
        '
        'Button61
        '
        Me.Button61.Location = New System.Drawing.Point(3, 3)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(75, 23)
        Me.Button61.TabIndex = 0
        Me.Button61.Text = "puto"
        Me.Button61.UseVisualStyleBackColor = True
        '
        'Button62
        '
        Me.Button62.Location = New System.Drawing.Point(83, 3)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(75, 23)
        Me.Button62.TabIndex = 1
        Me.Button62.Text = "puto"
        Me.Button62.UseVisualStyleBackColor = True
        '
        'Button63
        '
        Me.Button63.Location = New System.Drawing.Point(163, 3)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(75, 23)
        Me.Button63.TabIndex = 2
        Me.Button63.Text = "puto"
        Me.Button63.UseVisualStyleBackColor = True
        '
        'Button64
        '
        Me.Button64.Location = New System.Drawing.Point(243, 3)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(75, 23)
        Me.Button64.TabIndex = 3
        Me.Button64.Text = "puto"
        Me.Button64.UseVisualStyleBackColor = True
        '
        'MainPanel
        '
        Me.MainPanel.Location = New System.Drawing.Point(12, 64)
        Me.MainPanel.Name = "MainPanel"
        Me.MainPanel.Size = New System.Drawing.Size(330, 240)
        Me.MainPanel.TabIndex = 14
        Me.MainPanel.Visible = False
        '
        'Panel02
        '
        Me.Panel02.Location = New System.Drawing.Point(352, 64)
        Me.Panel02.Name = "Panel02"
        Me.Panel02.Size = New System.Drawing.Size(330, 240)
        Me.Panel02.TabIndex = 15
        Me.Panel02.Visible = False
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(694, 316)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.LinkLabel01)
        Me.Controls.Add(Me.LinkLabel03)
        Me.Controls.Add(Me.LinkLabel02)
        Me.Controls.Add(Me.LinkLabel6)
        Me.Controls.Add(Me.StatusLink)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.ContentPanel)
        Me.Controls.Add(Me.MainPanel)
        Me.Controls.Add(Me.Panel02)
        Me.KeyPreview = True
        Me.Name = "Form2"
        Me.Text = StringLookup.GetString(-351156700)
        Me.Panel3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ContentPanel.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()
        AddHandler Me.LinkLabel1.LinkClicked, AddressOf Me.LinkLabel1_LinkClicked
        AddHandler Me.LinkLabel01.LinkClicked, AddressOf Me.ShowMainMenu
        AddHandler Me.LinkLabel03.LinkClicked, AddressOf Me.OpenFirstPanel
        AddHandler Me.LinkLabel02.LinkClicked, AddressOf Me.OpenSecondPanel
        AddHandler Me.LinkLabel6.LinkClicked, AddressOf Me.NavigateToSecondPanel
        AddHandler Me.StatusLink.LinkClicked, AddressOf Me.NavigateToFirstPanel
        AddHandler Me.Button1.Click, AddressOf Me.ShowTitleMessage
        AddHandler Me.Button2.Click, AddressOf Me.ShowReportMessage01
        AddHandler Me.Button3.Click, AddressOf Me.ShowReportMessage02
        AddHandler Me.Button4.Click, AddressOf Me.ShowReportMessage03
        AddHandler Me.Button5.Click, AddressOf Me.ShowReportMessage04
        AddHandler Me.Button6.Click, AddressOf Me.ShowReportMessage05
        AddHandler Me.Button7.Click, AddressOf Me.ShowReportMessage06
        AddHandler Me.Button8.Click, AddressOf Me.ShowReportMessage07
        AddHandler Me.Button9.Click, AddressOf Me.ShowReportMessage08
        AddHandler Me.Button10.Click, AddressOf Me.ShowReportMessage09
        AddHandler Me.Button11.Click, AddressOf Me.ShowReportMessage10
        AddHandler Me.Button12.Click, AddressOf Me.ShowReportMessage11
        AddHandler Me.Button13.Click, AddressOf Me.ShowReportMessage12
        AddHandler Me.Button14.Click, AddressOf Me.ShowReportMessage13
        AddHandler Me.Button15.Click, AddressOf Me.ShowReportMessage14
        AddHandler Me.Button16.Click, AddressOf Me.ShowReportMessage15
        AddHandler Me.Button17.Click, AddressOf Me.ShowReportMessage16
        AddHandler Me.Button18.Click, AddressOf Me.ShowReportMessage17
        AddHandler Me.Button19.Click, AddressOf Me.ShowReportMessage18
        AddHandler Me.Button20.Click, AddressOf Me.ShowReportMessage19
        AddHandler Me.Button21.Click, AddressOf Me.ShowReportMessage20
        AddHandler Me.Button22.Click, AddressOf Me.ShowReportMessage21
        AddHandler Me.Button23.Click, AddressOf Me.ShowReportMessage22
        AddHandler Me.Button24.Click, AddressOf Me.ShowReportMessage23
        AddHandler Me.Button25.Click, AddressOf Me.ShowReportMessage24
        AddHandler Me.Button26.Click, AddressOf Me.ShowReportMessage25
        AddHandler Me.Button27.Click, AddressOf Me.ShowReportMessage26
        AddHandler Me.Button28.Click, AddressOf Me.ShowReportMessage27
        AddHandler Me.Button29.Click, AddressOf Me.ShowReportMessage28
        AddHandler Me.Button30.Click, AddressOf Me.ShowReportMessage29
        AddHandler Me.Button31.Click, AddressOf Me.ShowReportMessage30
        AddHandler Me.Button32.Click, AddressOf Me.ShowReportMessage31
        AddHandler Me.Button33.Click, AddressOf Me.ShowReportMessage32
        AddHandler Me.Button34.Click, AddressOf Me.ShowReportMessage33
        AddHandler Me.Button35.Click, AddressOf Me.ShowReportMessage34
        AddHandler Me.Button36.Click, AddressOf Me.ShowReportMessage35
        AddHandler Me.Button37.Click, AddressOf Me.ShowReportMessage36
        AddHandler Me.Button38.Click, AddressOf Me.ShowReportMessage37
        AddHandler Me.Button39.Click, AddressOf Me.ShowReportMessage38
        AddHandler Me.Button40.Click, AddressOf Me.ShowReportMessage39
        AddHandler Me.Button41.Click, AddressOf Me.ShowReportMessage40
        AddHandler Me.Button42.Click, AddressOf Me.ShowReportMessage41
        AddHandler Me.Button43.Click, AddressOf Me.ShowReportMessage42
        AddHandler Me.Button44.Click, AddressOf Me.ShowReportMessage43
        AddHandler Me.Button45.Click, AddressOf Me.ShowReportMessage44
        AddHandler Me.Button46.Click, AddressOf Me.ShowReportMessage45
        AddHandler Me.Button47.Click, AddressOf Me.ShowReportMessage46
        AddHandler Me.Button48.Click, AddressOf Me.ShowReportMessage47
        AddHandler Me.Button49.Click, AddressOf Me.ShowReportMessage48
        AddHandler Me.Button50.Click, AddressOf Me.ShowReportMessage49
        AddHandler Me.Button51.Click, AddressOf Me.ShowReportMessage50
        AddHandler Me.Button52.Click, AddressOf Me.ShowReportMessage51
        AddHandler Me.Button53.Click, AddressOf Me.ShowReportMessage52
        AddHandler Me.Button54.Click, AddressOf Me.ShowReportMessage53
        AddHandler Me.Button55.Click, AddressOf Me.ShowReportMessage54
        AddHandler Me.Button56.Click, AddressOf Me.ShowReportMessage55
        AddHandler Me.Button57.Click, AddressOf Me.ShowReportMessage56
        AddHandler Me.Button58.Click, AddressOf Me.ShowReportMessage57
        AddHandler Me.Button59.Click, AddressOf Me.ShowReportMessage58
        AddHandler Me.Button60.Click, AddressOf Me.ShowReportMessage59
        AddHandler Me.Button61.Click, AddressOf Me.ShowSummaryDialog
        AddHandler Me.Button62.Click, AddressOf Me.ShowDetailsDialog
        AddHandler Me.Button63.Click, AddressOf Me.ShowReportDialog
        AddHandler Me.Button64.Click, AddressOf Me.ShowConfirmDialog
    End Sub

    ''' <summary>
    ''' Sits in Panel2 at column three of the second row, (163, 29). Its Click runs
    ''' ShowReportMessage42, following the rule that ButtonN in Panel3 and Panel2 calls the
    ''' ShowReportMessage numbered N minus one.
    ''' </summary>
    Friend WithEvents Button43 As Button
    Friend WithEvents Label77 As Label
    Friend WithEvents Label76 As Label
    ''' <summary>
    ''' First button of Panel2, at (3, 3) with tab index 0. Tab order restarts in each container, so
    ''' this index does not clash with Button1's 0 in Panel3. Its Click goes to ShowReportMessage36.
    ''' </summary>
    Friend WithEvents Button37 As Button
    ''' <summary>
    ''' Second column of Panel2's top row. The 80-pixel column step is a 75-wide button plus a
    ''' 5-pixel gap, so x runs 3, 83, 163, 243.
    ''' </summary>
    Friend WithEvents Button38 As Button
    Friend WithEvents Label78 As Label
    ''' <summary>
    ''' Third column of Panel2's top row; clicking it calls ShowReportMessage38.
    ''' </summary>
    Friend WithEvents Button39 As Button
    ''' <summary>
    ''' Ends Panel2's second row at (243, 29). Its right edge at 318 leaves 12 pixels inside the
    ''' 330-wide panel.
    ''' </summary>
    Friend WithEvents Button44 As Button
    Friend WithEvents Button72 As Button
    ''' <summary>
    ''' Ends Panel2's top row at (243, 3) and calls ShowReportMessage39.
    ''' </summary>
    Friend WithEvents Button40 As Button
    ''' <summary>
    ''' Starts Panel2's second row at y = 29, one 26-pixel step below the first row: a 23-high
    ''' button plus a 3-pixel gap.
    ''' </summary>
    Friend WithEvents Button41 As Button
    Friend WithEvents Label45 As Label
    Friend WithEvents Label79 As Label
    Friend WithEvents Label46 As Label
    Friend WithEvents Label47 As Label
    ''' <summary>
    ''' In Panel3 at (163, 29). Like every button in Panel3 and Panel2, its caption is read from
    ''' StringLookup.GetString once, while InitializeComponent runs, and stays fixed unless code
    ''' later changes Text.
    ''' </summary>
    Friend WithEvents Button7 As Button
    Friend WithEvents Label48 As Label
    ''' <summary>
    ''' Opens Panel2's third row at y = 55 and calls ShowReportMessage44.
    ''' </summary>
    Friend WithEvents Button45 As Button
    Friend WithEvents Label75 As Label
    Friend WithEvents Label49 As Label
    ''' <summary>
    ''' Panel2, row two, column two; its Click goes to ShowReportMessage41.
    ''' </summary>
    Friend WithEvents Button42 As Button
    Friend WithEvents Button46 As Button
    Friend WithEvents Label40 As Label
    Friend WithEvents Label74 As Label
    Friend WithEvents Label80 As Label
    Friend WithEvents Label41 As Label
    Friend WithEvents Label42 As Label
    ''' <summary>
    ''' Last button of Panel3's top row; it calls ShowReportMessage03.
    ''' </summary>
    Friend WithEvents Button4 As Button
    Friend WithEvents Label81 As Label
    ''' <summary>
    ''' Breaks the numbering pattern: it calls ShowTitleMessage. The report handlers therefore start
    ''' at Button2 with ShowReportMessage01.
    ''' </summary>
    Friend WithEvents Button1 As Button
    Friend WithEvents Button71 As Button
    Friend WithEvents Button47 As Button
    Friend WithEvents Label73 As Label
    Friend WithEvents Label72 As Label
    Friend WithEvents Label43 As Label
    Friend WithEvents Button48 As Button
    Friend WithEvents Label71 As Label
    ''' <summary>
    ''' Third column of Panel3's top row; it calls ShowReportMessage02.
    ''' </summary>
    Friend WithEvents Button3 As Button
    Friend WithEvents Label70 As Label
    Friend WithEvents Button6 As Button
    ''' <summary>
    ''' Opens Panel2's fourth row at y = 81 and calls ShowReportMessage48.
    ''' </summary>
    Friend WithEvents Button49 As Button
    Friend WithEvents Label69 As Label
    Friend WithEvents Label68 As Label
    Friend WithEvents Button50 As Button
    Friend WithEvents Label67 As Label
    Friend WithEvents Label66 As Label
    Friend WithEvents Button51 As Button
    Friend WithEvents Label65 As Label
    ''' <summary>
    ''' Starts Panel3's second row at (3, 29) with tab index 4, continuing the row-by-row tab order
    ''' inside the panel.
    ''' </summary>
    Friend WithEvents Button5 As Button
    Friend WithEvents Button52 As Button
    Friend WithEvents Button70 As Button
    Friend WithEvents Label50 As Label
    Friend WithEvents Button69 As Button
    Friend WithEvents Button53 As Button
    Friend WithEvents Label64 As Label
    Friend WithEvents Label51 As Label
    Friend WithEvents Button54 As Button
    Friend WithEvents Button68 As Button
    Friend WithEvents Label63 As Label
    Friend WithEvents Label52 As Label
    Friend WithEvents Button67 As Button
    Friend WithEvents Button55 As Button
    Friend WithEvents Label62 As Label
    Friend WithEvents Label53 As Label
    Friend WithEvents Button66 As Button
    ''' <summary>
    ''' Ends Panel2's fifth row at (243, 107) and calls ShowReportMessage55.
    ''' </summary>
    Friend WithEvents Button56 As Button
    Friend WithEvents Label44 As Label
    Friend WithEvents Label61 As Label
    ''' <summary>
    ''' Ends Panel3's second row at (243, 29); it calls ShowReportMessage07.
    ''' </summary>
    Friend WithEvents Button8 As Button
    ''' <summary>
    ''' First of the numbered report buttons, calling ShowReportMessage01. Its caption comes from
    ''' StringLookup like its neighbours.
    ''' </summary>
    Friend WithEvents Button2 As Button
    Friend WithEvents Label38 As Label
    Friend WithEvents Label39 As Label
    ''' <summary>
    ''' Opens Panel3's third row at y = 55 and calls ShowReportMessage08.
    ''' </summary>
    Friend WithEvents Button9 As Button
    Friend WithEvents Button90 As Button
    Friend WithEvents Label89 As Label
    Friend WithEvents Label93 As Label
    ''' <summary>
    ''' A PictureBox shows whatever Image is assigned to it. Assigning a new Image replaces the
    ''' displayed picture but does not dispose the old one.
    ''' </summary>
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Label84 As Label
    Friend WithEvents Label85 As Label
    Friend WithEvents Label87 As Label
    Friend WithEvents Label90 As Label
    Friend WithEvents Label91 As Label
    Friend WithEvents Label92 As Label
    ''' <summary>
    ''' A TextBox returns an empty string from Text when it holds nothing, never Nothing. CInt and
    ''' Integer.Parse throw on that empty string and on non-numeric text, so check or use
    ''' Integer.TryParse before storing a text box value in one of the Integer fields below.
    ''' </summary>
    Friend WithEvents TextBox5 As TextBox
    Friend WithEvents Label88 As Label
    Friend WithEvents Button89 As Button
    ''' <summary>
    ''' Third box in the top row, at x = 268. The boxes step 128 pixels (120 wide plus an 8-pixel
    ''' gap). Tab order follows screen position rather than the number in the name, so this box is
    ''' reached third, with tab index 2.
    ''' </summary>
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents Label83 As Label
    Friend WithEvents Label8 As Label
    ''' <summary>
    ''' Controls placed inside a Panel or GroupBox are its children. Hiding, disabling or moving the
    ''' container does the same to everything inside it. A child only shows when its own Visible is
    ''' True and every container above it is visible too.
    ''' </summary>
    Friend WithEvents Panel1 As Panel
    ''' <summary>
    ''' Fourth box on screen, at x = 396, with tab index 3 between TextBox2 and TextBox3.
    ''' </summary>
    Friend WithEvents TextBox4 As TextBox
    Friend WithEvents Label1 As Label
    ''' <summary>
    ''' Rightmost box, at (524, 12), and last in tab order with index 4. Its right edge at 644 stays
    ''' inside the 694-wide client area.
    ''' </summary>
    Friend WithEvents TextBox3 As TextBox
    ''' <summary>
    ''' A GroupBox draws its Text as a caption on its border. Its children's locations are measured
    ''' from the GroupBox, not from the form.
    ''' </summary>
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents Label6 As Label
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents Label5 As Label
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents Label4 As Label
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents Label82 As Label
    ''' <summary>
    ''' First box and first tab stop on the form. Because the form sets KeyPreview to True, the
    ''' form's own key events fire before this box handles a key typed into it.
    ''' </summary>
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label7 As Label
    ''' <summary>
    ''' Holds Button1 through Button36 in four columns of nine rows, and starts hidden at (12, 64).
    ''' ContentPanel and MainPanel use exactly the same rectangle. Panel3 was added to the form's
    ''' Controls first, so it sits in front of both and covers them whenever it is visible. The last
    ''' row sits at y = 3 + 8 × 26 = 211 and ends at 234, so a tenth row at 237 would be cut off by
    ''' the 240-pixel panel height.
    ''' </summary>
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Label54 As Label
    Friend WithEvents Button65 As Button
    ''' <summary>
    ''' Starts Panel2's sixth and last row at y = 133; the rows end at 156, leaving the lower part
    ''' of the 240-high panel empty.
    ''' </summary>
    Friend WithEvents Button57 As Button
    Friend WithEvents Label60 As Label
    Friend WithEvents Button58 As Button
    ''' <summary>
    ''' Last of ContentPanel's single row; its Click calls ShowConfirmDialog.
    ''' </summary>
    Friend WithEvents Button64 As Button
    Friend WithEvents Label55 As Label
    ''' <summary>
    ''' Third button in ContentPanel; clicking it calls ShowReportDialog.
    ''' </summary>
    Friend WithEvents Button63 As Button
    Friend WithEvents Button59 As Button
    Friend WithEvents Label59 As Label
    Friend WithEvents Label56 As Label
    ''' <summary>
    ''' Second button in ContentPanel; clicking it calls ShowDetailsDialog.
    ''' </summary>
    Friend WithEvents Button62 As Button
    ''' <summary>
    ''' Last button of Panel2 and of the report series; it calls ShowReportMessage59.
    ''' </summary>
    Friend WithEvents Button60 As Button
    Friend WithEvents Label58 As Label
    Friend WithEvents Label57 As Label
    ''' <summary>
    ''' First of the four buttons in ContentPanel. Their captions are set as literal text rather
    ''' than looked up through StringLookup. Its Click calls ShowSummaryDialog.
    ''' </summary>
    Friend WithEvents Button61 As Button
    Friend WithEvents Label9 As Label
    ''' <summary>
    ''' Holds Button37 through Button60, 24 buttons in six rows of four, at (352, 64) beside Panel3.
    ''' Its right edge at 352 + 330 = 682 leaves a 12-pixel margin in the 694-wide client area. It
    ''' starts hidden and occupies the same rectangle as Panel02, sitting in front of it because it
    ''' was added to Controls earlier.
    ''' </summary>
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Label2 As Label
    Friend WithEvents Button91 As Button
    ''' <summary>
    ''' A LinkLabel raises LinkClicked when its link area is clicked. A handler needs LinkClicked,
    ''' not only Click, to receive the LinkLabelLinkClickedEventArgs that identify which link was
    ''' used.
    ''' </summary>
    Friend WithEvents LinkLabel1 As LinkLabel
    Friend WithEvents Label171 As Label
    Friend WithEvents Button154 As Button
    Friend WithEvents Button155 As Button
    Friend WithEvents Button156 As Button
    Friend WithEvents Button157 As Button
    Friend WithEvents Label173 As Label
    Friend WithEvents Button158 As Button
    Friend WithEvents Label174 As Label
    Friend WithEvents Label175 As Label
    Friend WithEvents Button159 As Button
    Friend WithEvents Button160 As Button
    Friend WithEvents Label176 As Label
    Friend WithEvents Label177 As Label
    Friend WithEvents Label178 As Label
    Friend WithEvents Button161 As Button
    Friend WithEvents Label179 As Label
    Friend WithEvents Label180 As Label
    Friend WithEvents Label181 As Label
    Friend WithEvents Label183 As Label
    Friend WithEvents Label184 As Label
    Friend WithEvents Button163 As Button
    Friend WithEvents Label185 As Label
    Friend WithEvents Label186 As Label
    Friend WithEvents Label187 As Label
    Friend WithEvents Button164 As Button
    Friend WithEvents Label188 As Label
    Friend WithEvents Button165 As Button
    Friend WithEvents Button166 As Button
    Friend WithEvents Label189 As Label
    Friend WithEvents Button167 As Button
    Friend WithEvents Button168 As Button
    Friend WithEvents Label190 As Label
    Friend WithEvents Label191 As Label
    Friend WithEvents Button169 As Button
    Friend WithEvents Button170 As Button
    Friend WithEvents Label193 As Label
    Friend WithEvents Button171 As Button
    Friend WithEvents Label194 As Label
    Friend WithEvents Label195 As Label
    Friend WithEvents Button173 As Button
    Friend WithEvents Button174 As Button
    Friend WithEvents Label196 As Label
    Friend WithEvents Label197 As Label
    Friend WithEvents Button175 As Button
    Friend WithEvents Button176 As Button
    Friend WithEvents Label198 As Label
    Friend WithEvents Button177 As Button
    Friend WithEvents Button178 As Button
    Friend WithEvents Label199 As Label
    Friend WithEvents Button179 As Button
    Friend WithEvents Button180 As Button
    Friend WithEvents Label200 As Label
    Friend WithEvents Label201 As Label
    Friend WithEvents Button181 As Button
    Friend WithEvents Label203 As Label
    Friend WithEvents Button183 As Button
    ''' <summary>
    ''' Empty and hidden after InitializeComponent, at the same place and size as Panel2. Anything
    ''' placed in it shows only while Panel2 is hidden, because Panel2 lies in front of it in the
    ''' z-order.
    ''' </summary>
    Friend WithEvents Panel02 As Panel
    Friend WithEvents Button185 As Button
    Friend WithEvents Label204 As Label
    Friend WithEvents Button187 As Button
    Friend WithEvents Label206 As Label
    Friend WithEvents Label207 As Label
    Friend WithEvents Button189 As Button
    Friend WithEvents Label209 As Label
    Friend WithEvents Label210 As Label
    Friend WithEvents Button194 As Button
    Friend WithEvents Label211 As Label
    Friend WithEvents Button195 As Button
    Friend WithEvents Button196 As Button
    Friend WithEvents Label213 As Label
    Friend WithEvents Label215 As Label
    Friend WithEvents Button197 As Button
    Friend WithEvents Label216 As Label
    Friend WithEvents Label218 As Label
    Friend WithEvents Button198 As Button
    Friend WithEvents Label219 As Label
    Friend WithEvents Label221 As Label
    Friend WithEvents Button199 As Button
    Friend WithEvents Label224 As Label
    Friend WithEvents Label225 As Label
    Friend WithEvents Button201 As Button
    Friend WithEvents Label226 As Label
    Friend WithEvents Label228 As Label
    Friend WithEvents Button205 As Button
    Friend WithEvents Button206 As Button
    Friend WithEvents Label230 As Label
    Friend WithEvents Button207 As Button
    Friend WithEvents Button208 As Button
    Friend WithEvents Button209 As Button
    Friend WithEvents Button210 As Button
    Friend WithEvents Label234 As Label
    Friend WithEvents Button211 As Button
    Friend WithEvents Button214 As Button
    Friend WithEvents Label236 As Label
    Friend WithEvents Button215 As Button
    Friend WithEvents Button216 As Button
    Friend WithEvents Label237 As Label
    Friend WithEvents Label238 As Label
    Friend WithEvents Label239 As Label
    Friend WithEvents Label240 As Label
    Friend WithEvents Button219 As Button
    Friend WithEvents LinkLabel5 As LinkLabel
    Friend WithEvents LinkLabel4 As LinkLabel
    Friend WithEvents LinkLabel3 As LinkLabel
    ''' <summary>
    ''' Empty and hidden at (12, 64), stacked behind both Panel3 and ContentPanel because it was
    ''' added to Controls after them. Either of those panels covers it whenever it is visible.
    ''' </summary>
    Friend WithEvents MainPanel As Panel
    Friend WithEvents Button228 As Button
    Friend WithEvents Button230 As Button
    Friend WithEvents Button231 As Button
    Friend WithEvents Label255 As Label
    Friend WithEvents Label256 As Label
    Friend WithEvents Label257 As Label
    Friend WithEvents Label258 As Label
    Friend WithEvents Button225 As Button
    Friend WithEvents Button227 As Button
    Friend WithEvents Label251 As Label
    Friend WithEvents Label252 As Label
    Friend WithEvents Label253 As Label
    Friend WithEvents Label254 As Label
    Friend WithEvents Button220 As Button
    Friend WithEvents Button221 As Button
    Friend WithEvents Button223 As Button
    Friend WithEvents Label247 As Label
    Friend WithEvents Label248 As Label
    Friend WithEvents Label249 As Label
    Friend WithEvents Label250 As Label
    Friend WithEvents Label245 As Label
    Friend WithEvents Label246 As Label
    Friend WithEvents Button217 As Button
    Friend WithEvents Button204 As Button
    Friend WithEvents Label244 As Label
    Friend WithEvents Label243 As Label
    Friend WithEvents Label242 As Label
    Friend WithEvents Label241 As Label
    Friend WithEvents Label233 As Label
    Friend WithEvents Label235 As Label
    Friend WithEvents Label229 As Label
    Friend WithEvents Label231 As Label
    Friend WithEvents Label227 As Label
    Friend WithEvents Label223 As Label
    Friend WithEvents Label220 As Label
    Friend WithEvents Label217 As Label
    Friend WithEvents Label214 As Label
    Friend WithEvents Button200 As Button
    Friend WithEvents Button203 As Button
    Friend WithEvents Label208 As Label
    Friend WithEvents Button184 As Button
    Friend WithEvents Button190 As Button
    Friend WithEvents Button191 As Button
    Friend WithEvents Button193 As Button
    Friend WithEvents Button133 As Button
    Friend WithEvents Button135 As Button
    Friend WithEvents Button137 As Button
    Friend WithEvents Button144 As Button
    Friend WithEvents Label148 As Label
    Friend WithEvents Label149 As Label
    Friend WithEvents Label162 As Label
    Friend WithEvents Label165 As Label
    Friend WithEvents Label205 As Label
    Friend WithEvents Button120 As Button
    Friend WithEvents Button119 As Button
    Friend WithEvents Button118 As Button
    Friend WithEvents Button116 As Button
    Friend WithEvents Button114 As Button
    Friend WithEvents Button112 As Button
    Friend WithEvents Label147 As Label
    Friend WithEvents Label146 As Label
    Friend WithEvents Label145 As Label
    Friend WithEvents Label134 As Label
    Friend WithEvents Label133 As Label
    Friend WithEvents Label131 As Label
    Friend WithEvents Label130 As Label
    Friend WithEvents Button188 As Button
    Friend WithEvents Label262 As Label
    Friend WithEvents Button186 As Button
    Friend WithEvents Label261 As Label
    Friend WithEvents Label260 As Label
    Friend WithEvents Button128 As Button
    Friend WithEvents Button126 As Button
    Friend WithEvents Label259 As Label
    Friend WithEvents LinkLabel7 As LinkLabel
    ''' <summary>
    ''' Visible from the start at (396, 40), below TextBox4; clicking it calls
    ''' NavigateToSecondPanel. The event is wired with AddHandler, so a Handles clause for this same
    ''' event on that method would make it run twice per click.
    ''' </summary>
    Friend WithEvents LinkLabel6 As LinkLabel

    ' All the variables for this program.
    Dim _text1 As String
    ''' <summary>
    ''' Dim at class level makes these fields Private to Form2, including every partial part of the
    ''' class. Each Form2 instance has its own copy, which keeps its value between event handlers
    ''' for as long as that instance lives. Two open copies of the form do not share these values.
    ''' The String fields start as Nothing, not as an empty string. Len and the &amp; operator treat
    ''' Nothing as empty. Calling a member such as Length, Trim or Substring on one of them throws
    ''' NullReferenceException until something has assigned it.
    ''' </summary>
    Dim _stem2 As String
    Dim _stem4 As String
    ''' <summary>
    ''' The stem cut from TextBox3: its text less the last two characters.
    ''' </summary>
    Dim _stem3 As String
    Dim _text5 As String
    Dim _ending As String
    Dim _extraEnding As String
    Dim _afterStem1Alt As String
    Dim _afterStem1 As String
    Dim _afterBox1 As String
    Dim _afterBox1Alt As String
    Dim _text12 As String
    Dim _text13 As String
    Dim _stem1 As String
    Dim _text15 As String
    ''' <summary>
    ''' These Integer fields start at 0 and are 32-bit signed, from Integer.MinValue to
    ''' Integer.MaxValue. With the default project settings, arithmetic that goes past those limits
    ''' throws OverflowException rather than wrapping. Dividing with / gives a Double, and assigning
    ''' that back to an Integer rounds it to the nearest even number on a tie. For example, 5 / 2 =
    ''' 2.5 becomes 2 and 7 / 2 = 3.5 becomes 4. The \ operator truncates instead, so 5 \ 2 = 2 and
    ''' 7 \ 2 = 3.
    ''' </summary>
    Dim _textBox1Length As Integer
    Dim _textBox2Length As Integer
    Dim _textBox4Length As Integer
    Dim _textBox3Length As Integer
    ''' <summary>
    ''' The page is tracked as a free String, so a misspelled page name still compiles and simply
    ''' matches nothing in a comparison or a Select Case. The field starts as Nothing. The =
    ''' operator treats Nothing as equal to an empty string, so a test with = cannot tell "no page
    ''' chosen yet" from a page whose name is empty. Calling Equals on the field before it is
    ''' assigned throws NullReferenceException.
    ''' </summary>
    Dim _currentPage As String

End Class
