Partial Class Form6
    Inherits System.Windows.Forms.Form

    Friend WithEvents label25 As System.Windows.Forms.Label
    Friend WithEvents button43 As System.Windows.Forms.Button
    Friend WithEvents label77 As System.Windows.Forms.Label
    Friend WithEvents label76 As System.Windows.Forms.Label
    Friend WithEvents button37 As System.Windows.Forms.Button
    Friend WithEvents button31 As System.Windows.Forms.Button
    Friend WithEvents button38 As System.Windows.Forms.Button
    Friend WithEvents button18 As System.Windows.Forms.Button
    Friend WithEvents button25 As System.Windows.Forms.Button
    Friend WithEvents label78 As System.Windows.Forms.Label
    Friend WithEvents button39 As System.Windows.Forms.Button
    Friend WithEvents button44 As System.Windows.Forms.Button
    Friend WithEvents button32 As System.Windows.Forms.Button
    Friend WithEvents button72 As System.Windows.Forms.Button
    Friend WithEvents button40 As System.Windows.Forms.Button
    Friend WithEvents button19 As System.Windows.Forms.Button
    Friend WithEvents button41 As System.Windows.Forms.Button
    Friend WithEvents button33 As System.Windows.Forms.Button
    Friend WithEvents label45 As System.Windows.Forms.Label
    Friend WithEvents button17 As System.Windows.Forms.Button
    Friend WithEvents button26 As System.Windows.Forms.Button
    Friend WithEvents label79 As System.Windows.Forms.Label
    Friend WithEvents label46 As System.Windows.Forms.Label
    Friend WithEvents button34 As System.Windows.Forms.Button
    Friend WithEvents label47 As System.Windows.Forms.Label
    Friend WithEvents button16 As System.Windows.Forms.Button
    Friend WithEvents button7 As System.Windows.Forms.Button
    Friend WithEvents label48 As System.Windows.Forms.Label
    Friend WithEvents button45 As System.Windows.Forms.Button
    Friend WithEvents label75 As System.Windows.Forms.Label
    Friend WithEvents label49 As System.Windows.Forms.Label
    Friend WithEvents button42 As System.Windows.Forms.Button
    Friend WithEvents button46 As System.Windows.Forms.Button
    Friend WithEvents button35 As System.Windows.Forms.Button
    Friend WithEvents button27 As System.Windows.Forms.Button
    Friend WithEvents label40 As System.Windows.Forms.Label
    Friend WithEvents button20 As System.Windows.Forms.Button
    Friend WithEvents label74 As System.Windows.Forms.Label
    Friend WithEvents label80 As System.Windows.Forms.Label
    Friend WithEvents label41 As System.Windows.Forms.Label
    Friend WithEvents button28 As System.Windows.Forms.Button
    Friend WithEvents label42 As System.Windows.Forms.Label
    Friend WithEvents button4 As System.Windows.Forms.Button
    Friend WithEvents label81 As System.Windows.Forms.Label
    Friend WithEvents button1 As System.Windows.Forms.Button
    Friend WithEvents button13 As System.Windows.Forms.Button
    Friend WithEvents button14 As System.Windows.Forms.Button
    Friend WithEvents button15 As System.Windows.Forms.Button
    Friend WithEvents button71 As System.Windows.Forms.Button
    Friend WithEvents button47 As System.Windows.Forms.Button
    Friend WithEvents label73 As System.Windows.Forms.Label
    Friend WithEvents label26 As System.Windows.Forms.Label
    Friend WithEvents label72 As System.Windows.Forms.Label
    Friend WithEvents label43 As System.Windows.Forms.Label
    Friend WithEvents label34 As System.Windows.Forms.Label
    Friend WithEvents button48 As System.Windows.Forms.Button
    Friend WithEvents button24 As System.Windows.Forms.Button
    Friend WithEvents label71 As System.Windows.Forms.Label
    Friend WithEvents button11 As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TextBox05 = New System.Windows.Forms.TextBox
        Me.TextBox02 = New System.Windows.Forms.TextBox
        Me.TextBox04 = New System.Windows.Forms.TextBox
        Me.TextBox03 = New System.Windows.Forms.TextBox
        Me.TextBox01 = New System.Windows.Forms.TextBox
        Me.button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.button4 = New System.Windows.Forms.Button
        Me.LinkLabel03 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel02 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel012 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel
        Me.Panel01 = New System.Windows.Forms.Panel
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.LinkLabel6 = New System.Windows.Forms.LinkLabel
        Me.ForumLink = New System.Windows.Forms.LinkLabel
        Me.button7 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.button11 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.button13 = New System.Windows.Forms.Button
        Me.button14 = New System.Windows.Forms.Button
        Me.button15 = New System.Windows.Forms.Button
        Me.button16 = New System.Windows.Forms.Button
        Me.button17 = New System.Windows.Forms.Button
        Me.button18 = New System.Windows.Forms.Button
        Me.button19 = New System.Windows.Forms.Button
        Me.button20 = New System.Windows.Forms.Button
        Me.Button21 = New System.Windows.Forms.Button
        Me.Button22 = New System.Windows.Forms.Button
        Me.Button23 = New System.Windows.Forms.Button
        Me.button24 = New System.Windows.Forms.Button
        Me.button25 = New System.Windows.Forms.Button
        Me.button26 = New System.Windows.Forms.Button
        Me.button27 = New System.Windows.Forms.Button
        Me.button28 = New System.Windows.Forms.Button
        Me.Button29 = New System.Windows.Forms.Button
        Me.Button30 = New System.Windows.Forms.Button
        Me.button31 = New System.Windows.Forms.Button
        Me.button32 = New System.Windows.Forms.Button
        Me.button33 = New System.Windows.Forms.Button
        Me.button34 = New System.Windows.Forms.Button
        Me.button35 = New System.Windows.Forms.Button
        Me.Button36 = New System.Windows.Forms.Button
        Me.button37 = New System.Windows.Forms.Button
        Me.button38 = New System.Windows.Forms.Button
        Me.button39 = New System.Windows.Forms.Button
        Me.button40 = New System.Windows.Forms.Button
        Me.button41 = New System.Windows.Forms.Button
        Me.button42 = New System.Windows.Forms.Button
        Me.button43 = New System.Windows.Forms.Button
        Me.button44 = New System.Windows.Forms.Button
        Me.button45 = New System.Windows.Forms.Button
        Me.button46 = New System.Windows.Forms.Button
        Me.button47 = New System.Windows.Forms.Button
        Me.button48 = New System.Windows.Forms.Button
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
        Me.Panel02 = New System.Windows.Forms.Panel
        Me.Button63 = New System.Windows.Forms.Button
        Me.Button64 = New System.Windows.Forms.Button
        Me.Button65 = New System.Windows.Forms.Button
        Me.Button66 = New System.Windows.Forms.Button
        Me.Button67 = New System.Windows.Forms.Button
        Me.Button68 = New System.Windows.Forms.Button
        Me.Button69 = New System.Windows.Forms.Button
        Me.Button70 = New System.Windows.Forms.Button
        Me.button71 = New System.Windows.Forms.Button
        Me.button72 = New System.Windows.Forms.Button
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
        Me.Panel03 = New System.Windows.Forms.Panel
        Me.Button138 = New System.Windows.Forms.Button
        Me.Button139 = New System.Windows.Forms.Button
        Me.Button140 = New System.Windows.Forms.Button
        Me.Button141 = New System.Windows.Forms.Button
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
        Me.button153 = New System.Windows.Forms.Button
        Me.button154 = New System.Windows.Forms.Button
        Me.button155 = New System.Windows.Forms.Button
        Me.button156 = New System.Windows.Forms.Button
        Me.button157 = New System.Windows.Forms.Button
        Me.button158 = New System.Windows.Forms.Button
        Me.Panel012 = New System.Windows.Forms.Panel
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
        Me.PageTwoLink = New System.Windows.Forms.LinkLabel
        Me.PageOneLink = New System.Windows.Forms.LinkLabel
        Me.ContentPanel = New System.Windows.Forms.Panel
        Me.Button186 = New System.Windows.Forms.Button
        Me.button187 = New System.Windows.Forms.Button
        Me.Button188 = New System.Windows.Forms.Button
        Me.button189 = New System.Windows.Forms.Button
        Me.Panel01.SuspendLayout()
        Me.Panel02.SuspendLayout()
        Me.Panel03.SuspendLayout()
        Me.Panel012.SuspendLayout()
        Me.ContentPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBox05
        '
        Me.TextBox05.Location = New System.Drawing.Point(12, 12)
        Me.TextBox05.Name = "TextBox05"
        Me.TextBox05.Size = New System.Drawing.Size(110, 20)
        Me.TextBox05.TabIndex = 0
        '
        'TextBox02
        '
        Me.TextBox02.Location = New System.Drawing.Point(12, 38)
        Me.TextBox02.Name = "TextBox02"
        Me.TextBox02.Size = New System.Drawing.Size(110, 20)
        Me.TextBox02.TabIndex = 1
        '
        'TextBox04
        '
        Me.TextBox04.Location = New System.Drawing.Point(12, 64)
        Me.TextBox04.Name = "TextBox04"
        Me.TextBox04.Size = New System.Drawing.Size(110, 20)
        Me.TextBox04.TabIndex = 2
        '
        'TextBox03
        '
        Me.TextBox03.Location = New System.Drawing.Point(12, 90)
        Me.TextBox03.Name = "TextBox03"
        Me.TextBox03.Size = New System.Drawing.Size(110, 20)
        Me.TextBox03.TabIndex = 3
        '
        'TextBox01
        '
        Me.TextBox01.Location = New System.Drawing.Point(12, 116)
        Me.TextBox01.Name = "TextBox01"
        Me.TextBox01.Size = New System.Drawing.Size(110, 20)
        Me.TextBox01.TabIndex = 4
        '
        'button1
        '
        Me.button1.Location = New System.Drawing.Point(12, 148)
        Me.button1.Name = "button1"
        Me.button1.Size = New System.Drawing.Size(110, 23)
        Me.button1.TabIndex = 5
        Me.button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(12, 177)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(110, 23)
        Me.Button2.TabIndex = 6
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(12, 206)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(110, 23)
        Me.Button3.TabIndex = 7
        Me.Button3.UseVisualStyleBackColor = True
        '
        'button4
        '
        Me.button4.Location = New System.Drawing.Point(12, 235)
        Me.button4.Name = "button4"
        Me.button4.Size = New System.Drawing.Size(110, 23)
        Me.button4.TabIndex = 8
        Me.button4.UseVisualStyleBackColor = True
        '
        'LinkLabel03
        '
        Me.LinkLabel03.AutoSize = True
        Me.LinkLabel03.Location = New System.Drawing.Point(12, 270)
        Me.LinkLabel03.Name = "LinkLabel03"
        Me.LinkLabel03.Size = New System.Drawing.Size(66, 13)
        Me.LinkLabel03.TabIndex = 9
        Me.LinkLabel03.TabStop = True
        Me.LinkLabel03.Text = "LinkLabel03"
        '
        'LinkLabel02
        '
        Me.LinkLabel02.AutoSize = True
        Me.LinkLabel02.Location = New System.Drawing.Point(12, 290)
        Me.LinkLabel02.Name = "LinkLabel02"
        Me.LinkLabel02.Size = New System.Drawing.Size(66, 13)
        Me.LinkLabel02.TabIndex = 10
        Me.LinkLabel02.TabStop = True
        Me.LinkLabel02.Text = "LinkLabel02"
        '
        'LinkLabel012
        '
        Me.LinkLabel012.AutoSize = True
        Me.LinkLabel012.Location = New System.Drawing.Point(12, 310)
        Me.LinkLabel012.Name = "LinkLabel012"
        Me.LinkLabel012.Size = New System.Drawing.Size(72, 13)
        Me.LinkLabel012.TabIndex = 11
        Me.LinkLabel012.TabStop = True
        Me.LinkLabel012.Text = "LinkLabel012"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(12, 330)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(60, 13)
        Me.LinkLabel1.TabIndex = 12
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "LinkLabel1"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(12, 350)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(60, 13)
        Me.LinkLabel2.TabIndex = 13
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "LinkLabel2"
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.Location = New System.Drawing.Point(12, 370)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(60, 13)
        Me.LinkLabel3.TabIndex = 14
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "LinkLabel3"
        '
        'Panel01
        '
        Me.Panel01.Controls.Add(Me.Button5)
        Me.Panel01.Controls.Add(Me.Button6)
        Me.Panel01.Controls.Add(Me.LinkLabel6)
        Me.Panel01.Controls.Add(Me.ForumLink)
        Me.Panel01.Controls.Add(Me.button7)
        Me.Panel01.Controls.Add(Me.Button8)
        Me.Panel01.Controls.Add(Me.Button9)
        Me.Panel01.Controls.Add(Me.Button10)
        Me.Panel01.Controls.Add(Me.button11)
        Me.Panel01.Controls.Add(Me.Button12)
        Me.Panel01.Controls.Add(Me.button13)
        Me.Panel01.Controls.Add(Me.button14)
        Me.Panel01.Controls.Add(Me.button15)
        Me.Panel01.Controls.Add(Me.button16)
        Me.Panel01.Controls.Add(Me.button17)
        Me.Panel01.Controls.Add(Me.button18)
        Me.Panel01.Controls.Add(Me.button19)
        Me.Panel01.Controls.Add(Me.button20)
        Me.Panel01.Controls.Add(Me.Button21)
        Me.Panel01.Controls.Add(Me.Button22)
        Me.Panel01.Controls.Add(Me.Button23)
        Me.Panel01.Controls.Add(Me.button24)
        Me.Panel01.Controls.Add(Me.button25)
        Me.Panel01.Controls.Add(Me.button26)
        Me.Panel01.Controls.Add(Me.button27)
        Me.Panel01.Controls.Add(Me.button28)
        Me.Panel01.Controls.Add(Me.Button29)
        Me.Panel01.Controls.Add(Me.Button30)
        Me.Panel01.Controls.Add(Me.button31)
        Me.Panel01.Controls.Add(Me.button32)
        Me.Panel01.Controls.Add(Me.button33)
        Me.Panel01.Controls.Add(Me.button34)
        Me.Panel01.Controls.Add(Me.button35)
        Me.Panel01.Controls.Add(Me.Button36)
        Me.Panel01.Controls.Add(Me.button37)
        Me.Panel01.Controls.Add(Me.button38)
        Me.Panel01.Controls.Add(Me.button39)
        Me.Panel01.Controls.Add(Me.button40)
        Me.Panel01.Controls.Add(Me.button41)
        Me.Panel01.Controls.Add(Me.button42)
        Me.Panel01.Controls.Add(Me.button43)
        Me.Panel01.Controls.Add(Me.button44)
        Me.Panel01.Controls.Add(Me.button45)
        Me.Panel01.Controls.Add(Me.button46)
        Me.Panel01.Controls.Add(Me.button47)
        Me.Panel01.Controls.Add(Me.button48)
        Me.Panel01.Controls.Add(Me.Button49)
        Me.Panel01.Controls.Add(Me.Button50)
        Me.Panel01.Controls.Add(Me.Button51)
        Me.Panel01.Controls.Add(Me.Button52)
        Me.Panel01.Controls.Add(Me.Button53)
        Me.Panel01.Controls.Add(Me.Button54)
        Me.Panel01.Controls.Add(Me.Button55)
        Me.Panel01.Controls.Add(Me.Button56)
        Me.Panel01.Controls.Add(Me.Button57)
        Me.Panel01.Controls.Add(Me.Button58)
        Me.Panel01.Controls.Add(Me.Button59)
        Me.Panel01.Controls.Add(Me.Button60)
        Me.Panel01.Controls.Add(Me.Button61)
        Me.Panel01.Controls.Add(Me.Button62)
        Me.Panel01.Location = New System.Drawing.Point(140, 12)
        Me.Panel01.Name = "Panel01"
        Me.Panel01.Size = New System.Drawing.Size(759, 293)
        Me.Panel01.TabIndex = 15
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(3, 3)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(120, 23)
        Me.Button5.TabIndex = 0
        Me.Button5.Text = StringLookup.GetString(-351156425)
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(129, 3)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(120, 23)
        Me.Button6.TabIndex = 1
        Me.Button6.Text = StringLookup.GetString(-351156360)
        Me.Button6.UseVisualStyleBackColor = True
        '
        'LinkLabel6
        '
        Me.LinkLabel6.AutoSize = True
        Me.LinkLabel6.Location = New System.Drawing.Point(255, 8)
        Me.LinkLabel6.Name = "LinkLabel6"
        Me.LinkLabel6.Size = New System.Drawing.Size(63, 13)
        Me.LinkLabel6.TabIndex = 2
        Me.LinkLabel6.TabStop = True
        Me.LinkLabel6.Text = StringLookup.GetString(-351157061)
        '
        'ForumLink
        '
        Me.ForumLink.AutoSize = True
        Me.ForumLink.Location = New System.Drawing.Point(381, 8)
        Me.ForumLink.Name = "ForumLink"
        Me.ForumLink.Size = New System.Drawing.Size(63, 13)
        Me.ForumLink.TabIndex = 3
        Me.ForumLink.TabStop = True
        Me.ForumLink.Text = StringLookup.GetString(-351157013)
        '
        'button7
        '
        Me.button7.Location = New System.Drawing.Point(507, 3)
        Me.button7.Name = "button7"
        Me.button7.Size = New System.Drawing.Size(120, 23)
        Me.button7.TabIndex = 4
        Me.button7.Text = StringLookup.GetString(-351157203)
        Me.button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(633, 3)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(120, 23)
        Me.Button8.TabIndex = 5
        Me.Button8.Text = StringLookup.GetString(-351157137)
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(3, 32)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(120, 23)
        Me.Button9.TabIndex = 6
        Me.Button9.Text = StringLookup.GetString(-351156845)
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(129, 32)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(120, 23)
        Me.Button10.TabIndex = 7
        Me.Button10.Text = StringLookup.GetString(-351156772)
        Me.Button10.UseVisualStyleBackColor = True
        '
        'button11
        '
        Me.button11.Location = New System.Drawing.Point(255, 32)
        Me.button11.Name = "button11"
        Me.button11.Size = New System.Drawing.Size(120, 23)
        Me.button11.TabIndex = 8
        Me.button11.Text = StringLookup.GetString(-351156984)
        Me.button11.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(381, 32)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(120, 23)
        Me.Button12.TabIndex = 9
        Me.Button12.Text = StringLookup.GetString(-351155552)
        Me.Button12.UseVisualStyleBackColor = True
        '
        'button13
        '
        Me.button13.Location = New System.Drawing.Point(507, 32)
        Me.button13.Name = "button13"
        Me.button13.Size = New System.Drawing.Size(120, 23)
        Me.button13.TabIndex = 10
        Me.button13.Text = StringLookup.GetString(-351155477)
        Me.button13.UseVisualStyleBackColor = True
        '
        'button14
        '
        Me.button14.Location = New System.Drawing.Point(633, 32)
        Me.button14.Name = "button14"
        Me.button14.Size = New System.Drawing.Size(120, 23)
        Me.button14.TabIndex = 11
        Me.button14.Text = StringLookup.GetString(-351155690)
        Me.button14.UseVisualStyleBackColor = True
        '
        'button15
        '
        Me.button15.Location = New System.Drawing.Point(3, 61)
        Me.button15.Name = "button15"
        Me.button15.Size = New System.Drawing.Size(120, 23)
        Me.button15.TabIndex = 12
        Me.button15.Text = StringLookup.GetString(-351155648)
        Me.button15.UseVisualStyleBackColor = True
        '
        'button16
        '
        Me.button16.Location = New System.Drawing.Point(129, 61)
        Me.button16.Name = "button16"
        Me.button16.Size = New System.Drawing.Size(120, 23)
        Me.button16.TabIndex = 13
        Me.button16.Text = StringLookup.GetString(-351155321)
        Me.button16.UseVisualStyleBackColor = True
        '
        'button17
        '
        Me.button17.Location = New System.Drawing.Point(255, 61)
        Me.button17.Name = "button17"
        Me.button17.Size = New System.Drawing.Size(120, 23)
        Me.button17.TabIndex = 14
        Me.button17.Text = StringLookup.GetString(-351155408)
        Me.button17.UseVisualStyleBackColor = True
        '
        'button18
        '
        Me.button18.Location = New System.Drawing.Point(381, 61)
        Me.button18.Name = "button18"
        Me.button18.Size = New System.Drawing.Size(120, 23)
        Me.button18.TabIndex = 15
        Me.button18.Text = StringLookup.GetString(-351155354)
        Me.button18.UseVisualStyleBackColor = True
        '
        'button19
        '
        Me.button19.Location = New System.Drawing.Point(507, 61)
        Me.button19.Name = "button19"
        Me.button19.Size = New System.Drawing.Size(120, 23)
        Me.button19.TabIndex = 16
        Me.button19.Text = StringLookup.GetString(-351156050)
        Me.button19.UseVisualStyleBackColor = True
        '
        'button20
        '
        Me.button20.Location = New System.Drawing.Point(633, 61)
        Me.button20.Name = "button20"
        Me.button20.Size = New System.Drawing.Size(120, 23)
        Me.button20.TabIndex = 17
        Me.button20.Text = StringLookup.GetString(-351156010)
        Me.button20.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(3, 90)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(120, 23)
        Me.Button21.TabIndex = 18
        Me.Button21.Text = StringLookup.GetString(-351156196)
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Button22
        '
        Me.Button22.Location = New System.Drawing.Point(129, 90)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(120, 23)
        Me.Button22.TabIndex = 19
        Me.Button22.Text = StringLookup.GetString(-351156155)
        Me.Button22.UseVisualStyleBackColor = True
        '
        'Button23
        '
        Me.Button23.Location = New System.Drawing.Point(255, 90)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(120, 23)
        Me.Button23.TabIndex = 20
        Me.Button23.Text = StringLookup.GetString(-351155826)
        Me.Button23.UseVisualStyleBackColor = True
        '
        'button24
        '
        Me.button24.Location = New System.Drawing.Point(381, 90)
        Me.button24.Name = "button24"
        Me.button24.Size = New System.Drawing.Size(120, 23)
        Me.button24.TabIndex = 21
        Me.button24.Text = StringLookup.GetString(-351155933)
        Me.button24.UseVisualStyleBackColor = True
        '
        'button25
        '
        Me.button25.Location = New System.Drawing.Point(507, 90)
        Me.button25.Name = "button25"
        Me.button25.Size = New System.Drawing.Size(120, 23)
        Me.button25.TabIndex = 22
        Me.button25.Text = StringLookup.GetString(-351155860)
        Me.button25.UseVisualStyleBackColor = True
        '
        'button26
        '
        Me.button26.Location = New System.Drawing.Point(633, 90)
        Me.button26.Name = "button26"
        Me.button26.Size = New System.Drawing.Size(120, 23)
        Me.button26.TabIndex = 23
        Me.button26.Text = StringLookup.GetString(-351154538)
        Me.button26.UseVisualStyleBackColor = True
        '
        'button27
        '
        Me.button27.Location = New System.Drawing.Point(3, 119)
        Me.button27.Name = "button27"
        Me.button27.Size = New System.Drawing.Size(120, 23)
        Me.button27.TabIndex = 24
        Me.button27.Text = StringLookup.GetString(-351154496)
        Me.button27.UseVisualStyleBackColor = True
        '
        'button28
        '
        Me.button28.Location = New System.Drawing.Point(129, 119)
        Me.button28.Name = "button28"
        Me.button28.Size = New System.Drawing.Size(120, 23)
        Me.button28.TabIndex = 25
        Me.button28.Text = StringLookup.GetString(-351154677)
        Me.button28.UseVisualStyleBackColor = True
        '
        'Button29
        '
        Me.Button29.Location = New System.Drawing.Point(255, 119)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(120, 23)
        Me.Button29.TabIndex = 26
        Me.Button29.Text = StringLookup.GetString(-351154248)
        Me.Button29.UseVisualStyleBackColor = True
        '
        'Button30
        '
        Me.Button30.Location = New System.Drawing.Point(381, 119)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(120, 23)
        Me.Button30.TabIndex = 27
        Me.Button30.Text = StringLookup.GetString(-351154222)
        Me.Button30.UseVisualStyleBackColor = True
        '
        'button31
        '
        Me.button31.Location = New System.Drawing.Point(507, 119)
        Me.button31.Name = "button31"
        Me.button31.Size = New System.Drawing.Size(120, 23)
        Me.button31.TabIndex = 28
        Me.button31.Text = StringLookup.GetString(-351154402)
        Me.button31.UseVisualStyleBackColor = True
        '
        'button32
        '
        Me.button32.Location = New System.Drawing.Point(633, 119)
        Me.button32.Name = "button32"
        Me.button32.Size = New System.Drawing.Size(120, 23)
        Me.button32.TabIndex = 29
        Me.button32.Text = StringLookup.GetString(-351154358)
        Me.button32.UseVisualStyleBackColor = True
        '
        'button33
        '
        Me.button33.Location = New System.Drawing.Point(3, 148)
        Me.button33.Name = "button33"
        Me.button33.Size = New System.Drawing.Size(120, 23)
        Me.button33.TabIndex = 30
        Me.button33.Text = StringLookup.GetString(-351154955)
        Me.button33.UseVisualStyleBackColor = True
        '
        'button34
        '
        Me.button34.Location = New System.Drawing.Point(129, 148)
        Me.button34.Name = "button34"
        Me.button34.Size = New System.Drawing.Size(120, 23)
        Me.button34.TabIndex = 31
        Me.button34.Text = StringLookup.GetString(-351155158)
        Me.button34.UseVisualStyleBackColor = True
        '
        'button35
        '
        Me.button35.Location = New System.Drawing.Point(255, 148)
        Me.button35.Name = "button35"
        Me.button35.Size = New System.Drawing.Size(120, 23)
        Me.button35.TabIndex = 32
        Me.button35.Text = StringLookup.GetString(-351155135)
        Me.button35.UseVisualStyleBackColor = True
        '
        'Button36
        '
        Me.Button36.Location = New System.Drawing.Point(381, 148)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(120, 23)
        Me.Button36.TabIndex = 33
        Me.Button36.Text = StringLookup.GetString(-351154715)
        Me.Button36.UseVisualStyleBackColor = True
        '
        'button37
        '
        Me.button37.Location = New System.Drawing.Point(507, 148)
        Me.button37.Name = "button37"
        Me.button37.Size = New System.Drawing.Size(120, 23)
        Me.button37.TabIndex = 34
        Me.button37.Text = StringLookup.GetString(-351154917)
        Me.button37.UseVisualStyleBackColor = True
        '
        'button38
        '
        Me.button38.Location = New System.Drawing.Point(633, 148)
        Me.button38.Name = "button38"
        Me.button38.Size = New System.Drawing.Size(120, 23)
        Me.button38.TabIndex = 35
        Me.button38.Text = StringLookup.GetString(-351153487)
        Me.button38.UseVisualStyleBackColor = True
        '
        'button39
        '
        Me.button39.Location = New System.Drawing.Point(3, 177)
        Me.button39.Name = "button39"
        Me.button39.Size = New System.Drawing.Size(120, 23)
        Me.button39.TabIndex = 36
        Me.button39.Text = StringLookup.GetString(-351153436)
        Me.button39.UseVisualStyleBackColor = True
        '
        'button40
        '
        Me.button40.Location = New System.Drawing.Point(129, 177)
        Me.button40.Name = "button40"
        Me.button40.Size = New System.Drawing.Size(120, 23)
        Me.button40.TabIndex = 37
        Me.button40.Text = StringLookup.GetString(-351153647)
        Me.button40.UseVisualStyleBackColor = True
        '
        'button41
        '
        Me.button41.Location = New System.Drawing.Point(255, 177)
        Me.button41.Name = "button41"
        Me.button41.Size = New System.Drawing.Size(120, 23)
        Me.button41.TabIndex = 38
        Me.button41.Text = StringLookup.GetString(-351153599)
        Me.button41.UseVisualStyleBackColor = True
        '
        'button42
        '
        Me.button42.Location = New System.Drawing.Point(381, 177)
        Me.button42.Name = "button42"
        Me.button42.Size = New System.Drawing.Size(120, 23)
        Me.button42.TabIndex = 39
        Me.button42.Text = StringLookup.GetString(-351153157)
        Me.button42.UseVisualStyleBackColor = True
        '
        'button43
        '
        Me.button43.Location = New System.Drawing.Point(507, 177)
        Me.button43.Name = "button43"
        Me.button43.Size = New System.Drawing.Size(120, 23)
        Me.button43.TabIndex = 40
        Me.button43.Text = StringLookup.GetString(-351153367)
        Me.button43.UseVisualStyleBackColor = True
        '
        'button44
        '
        Me.button44.Location = New System.Drawing.Point(633, 177)
        Me.button44.Name = "button44"
        Me.button44.Size = New System.Drawing.Size(120, 23)
        Me.button44.TabIndex = 41
        Me.button44.Text = StringLookup.GetString(-351153320)
        Me.button44.UseVisualStyleBackColor = True
        '
        'button45
        '
        Me.button45.Location = New System.Drawing.Point(3, 206)
        Me.button45.Name = "button45"
        Me.button45.Size = New System.Drawing.Size(120, 23)
        Me.button45.TabIndex = 42
        Me.button45.Text = StringLookup.GetString(-351154041)
        Me.button45.UseVisualStyleBackColor = True
        '
        'button46
        '
        Me.button46.Location = New System.Drawing.Point(129, 206)
        Me.button46.Name = "button46"
        Me.button46.Size = New System.Drawing.Size(120, 23)
        Me.button46.TabIndex = 43
        Me.button46.Text = StringLookup.GetString(-351154119)
        Me.button46.UseVisualStyleBackColor = True
        '
        'button47
        '
        Me.button47.Location = New System.Drawing.Point(255, 206)
        Me.button47.Name = "button47"
        Me.button47.Size = New System.Drawing.Size(120, 23)
        Me.button47.TabIndex = 44
        Me.button47.Text = StringLookup.GetString(-351154066)
        Me.button47.UseVisualStyleBackColor = True
        '
        'button48
        '
        Me.button48.Location = New System.Drawing.Point(381, 206)
        Me.button48.Name = "button48"
        Me.button48.Size = New System.Drawing.Size(120, 23)
        Me.button48.TabIndex = 45
        Me.button48.Text = StringLookup.GetString(-351153779)
        Me.button48.UseVisualStyleBackColor = True
        '
        'Button49
        '
        Me.Button49.Location = New System.Drawing.Point(507, 206)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(120, 23)
        Me.Button49.TabIndex = 46
        Me.Button49.Text = StringLookup.GetString(-351153888)
        Me.Button49.UseVisualStyleBackColor = True
        '
        'Button50
        '
        Me.Button50.Location = New System.Drawing.Point(633, 206)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(120, 23)
        Me.Button50.TabIndex = 47
        Me.Button50.Text = StringLookup.GetString(-351153836)
        Me.Button50.UseVisualStyleBackColor = True
        '
        'Button51
        '
        Me.Button51.Location = New System.Drawing.Point(3, 235)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(120, 23)
        Me.Button51.TabIndex = 48
        Me.Button51.Text = StringLookup.GetString(-351152506)
        Me.Button51.UseVisualStyleBackColor = True
        '
        'Button52
        '
        Me.Button52.Location = New System.Drawing.Point(129, 235)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(120, 23)
        Me.Button52.TabIndex = 49
        Me.Button52.Text = StringLookup.GetString(-351152589)
        Me.Button52.UseVisualStyleBackColor = True
        '
        'Button53
        '
        Me.Button53.Location = New System.Drawing.Point(255, 235)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(120, 23)
        Me.Button53.TabIndex = 50
        Me.Button53.Text = StringLookup.GetString(-351152542)
        Me.Button53.UseVisualStyleBackColor = True
        '
        'Button54
        '
        Me.Button54.Location = New System.Drawing.Point(381, 235)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(120, 23)
        Me.Button54.TabIndex = 51
        Me.Button54.Text = StringLookup.GetString(-351152228)
        Me.Button54.UseVisualStyleBackColor = True
        '
        'Button55
        '
        Me.Button55.Location = New System.Drawing.Point(507, 235)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(120, 23)
        Me.Button55.TabIndex = 52
        Me.Button55.Text = StringLookup.GetString(-351152183)
        Me.Button55.UseVisualStyleBackColor = True
        '
        'Button56
        '
        Me.Button56.Location = New System.Drawing.Point(633, 235)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(120, 23)
        Me.Button56.TabIndex = 53
        Me.Button56.Text = StringLookup.GetString(-351152265)
        Me.Button56.UseVisualStyleBackColor = True
        '
        'Button57
        '
        Me.Button57.Location = New System.Drawing.Point(3, 264)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(120, 23)
        Me.Button57.TabIndex = 54
        Me.Button57.Text = StringLookup.GetString(-351152979)
        Me.Button57.UseVisualStyleBackColor = True
        '
        'Button58
        '
        Me.Button58.Location = New System.Drawing.Point(129, 264)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(120, 23)
        Me.Button58.TabIndex = 55
        Me.Button58.Text = StringLookup.GetString(-351152933)
        Me.Button58.UseVisualStyleBackColor = True
        '
        'Button59
        '
        Me.Button59.Location = New System.Drawing.Point(255, 264)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(120, 23)
        Me.Button59.TabIndex = 56
        Me.Button59.Text = StringLookup.GetString(-351153140)
        Me.Button59.UseVisualStyleBackColor = True
        '
        'Button60
        '
        Me.Button60.Location = New System.Drawing.Point(381, 264)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(120, 23)
        Me.Button60.TabIndex = 57
        Me.Button60.Text = StringLookup.GetString(-351152727)
        Me.Button60.UseVisualStyleBackColor = True
        '
        'Button61
        '
        Me.Button61.Location = New System.Drawing.Point(507, 264)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(120, 23)
        Me.Button61.TabIndex = 58
        Me.Button61.Text = StringLookup.GetString(-351152679)
        Me.Button61.UseVisualStyleBackColor = True
        '
        'Button62
        '
        Me.Button62.Location = New System.Drawing.Point(633, 264)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(120, 23)
        Me.Button62.TabIndex = 59
        Me.Button62.Text = StringLookup.GetString(-351152887)
        Me.Button62.UseVisualStyleBackColor = True
        '
        'Panel02
        '
        Me.Panel02.Controls.Add(Me.Button63)
        Me.Panel02.Controls.Add(Me.Button64)
        Me.Panel02.Controls.Add(Me.Button65)
        Me.Panel02.Controls.Add(Me.Button66)
        Me.Panel02.Controls.Add(Me.Button67)
        Me.Panel02.Controls.Add(Me.Button68)
        Me.Panel02.Controls.Add(Me.Button69)
        Me.Panel02.Controls.Add(Me.Button70)
        Me.Panel02.Controls.Add(Me.button71)
        Me.Panel02.Controls.Add(Me.button72)
        Me.Panel02.Controls.Add(Me.Button89)
        Me.Panel02.Controls.Add(Me.Button90)
        Me.Panel02.Controls.Add(Me.Button91)
        Me.Panel02.Controls.Add(Me.Button112)
        Me.Panel02.Controls.Add(Me.Button113)
        Me.Panel02.Controls.Add(Me.Button114)
        Me.Panel02.Controls.Add(Me.Button115)
        Me.Panel02.Controls.Add(Me.Button116)
        Me.Panel02.Controls.Add(Me.Button117)
        Me.Panel02.Controls.Add(Me.Button118)
        Me.Panel02.Controls.Add(Me.Button119)
        Me.Panel02.Controls.Add(Me.Button120)
        Me.Panel02.Controls.Add(Me.Button121)
        Me.Panel02.Controls.Add(Me.Button122)
        Me.Panel02.Controls.Add(Me.Button123)
        Me.Panel02.Controls.Add(Me.Button124)
        Me.Panel02.Controls.Add(Me.Button125)
        Me.Panel02.Controls.Add(Me.Button126)
        Me.Panel02.Controls.Add(Me.Button127)
        Me.Panel02.Controls.Add(Me.Button128)
        Me.Panel02.Controls.Add(Me.Button129)
        Me.Panel02.Controls.Add(Me.Button130)
        Me.Panel02.Controls.Add(Me.Button131)
        Me.Panel02.Controls.Add(Me.Button132)
        Me.Panel02.Controls.Add(Me.Button133)
        Me.Panel02.Controls.Add(Me.Button134)
        Me.Panel02.Controls.Add(Me.Button135)
        Me.Panel02.Controls.Add(Me.Button136)
        Me.Panel02.Controls.Add(Me.Button137)
        Me.Panel02.Location = New System.Drawing.Point(140, 311)
        Me.Panel02.Name = "Panel02"
        Me.Panel02.Size = New System.Drawing.Size(759, 206)
        Me.Panel02.TabIndex = 16
        '
        'Button63
        '
        Me.Button63.Location = New System.Drawing.Point(3, 3)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(120, 23)
        Me.Button63.TabIndex = 0
        Me.Button63.Text = "Present: "
        Me.Button63.UseVisualStyleBackColor = True
        '
        'Button64
        '
        Me.Button64.Location = New System.Drawing.Point(129, 3)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(120, 23)
        Me.Button64.TabIndex = 1
        Me.Button64.Text = "Imperfect: "
        Me.Button64.UseVisualStyleBackColor = True
        '
        'Button65
        '
        Me.Button65.Location = New System.Drawing.Point(255, 3)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(120, 23)
        Me.Button65.TabIndex = 2
        Me.Button65.Text = "Perfect: "
        Me.Button65.UseVisualStyleBackColor = True
        '
        'Button66
        '
        Me.Button66.Location = New System.Drawing.Point(381, 3)
        Me.Button66.Name = "Button66"
        Me.Button66.Size = New System.Drawing.Size(120, 23)
        Me.Button66.TabIndex = 3
        Me.Button66.Text = "Future: "
        Me.Button66.UseVisualStyleBackColor = True
        '
        'Button67
        '
        Me.Button67.Location = New System.Drawing.Point(507, 3)
        Me.Button67.Name = "Button67"
        Me.Button67.Size = New System.Drawing.Size(120, 23)
        Me.Button67.TabIndex = 4
        Me.Button67.Text = "Future Perfect: "
        Me.Button67.UseVisualStyleBackColor = True
        '
        'Button68
        '
        Me.Button68.Location = New System.Drawing.Point(633, 3)
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(120, 23)
        Me.Button68.TabIndex = 5
        Me.Button68.Text = "Past Perfect: "
        Me.Button68.UseVisualStyleBackColor = True
        '
        'Button69
        '
        Me.Button69.Location = New System.Drawing.Point(3, 32)
        Me.Button69.Name = "Button69"
        Me.Button69.Size = New System.Drawing.Size(120, 23)
        Me.Button69.TabIndex = 6
        Me.Button69.Text = "Better Be Present: "
        Me.Button69.UseVisualStyleBackColor = True
        '
        'Button70
        '
        Me.Button70.Location = New System.Drawing.Point(129, 32)
        Me.Button70.Name = "Button70"
        Me.Button70.Size = New System.Drawing.Size(120, 23)
        Me.Button70.TabIndex = 7
        Me.Button70.Text = "Better Be Past: "
        Me.Button70.UseVisualStyleBackColor = True
        '
        'button71
        '
        Me.button71.Location = New System.Drawing.Point(255, 32)
        Me.button71.Name = "button71"
        Me.button71.Size = New System.Drawing.Size(120, 23)
        Me.button71.TabIndex = 8
        Me.button71.Text = "Hopeless Past: "
        Me.button71.UseVisualStyleBackColor = True
        '
        'button72
        '
        Me.button72.Location = New System.Drawing.Point(381, 32)
        Me.button72.Name = "button72"
        Me.button72.Size = New System.Drawing.Size(120, 23)
        Me.button72.TabIndex = 9
        Me.button72.Text = "Decided Future: "
        Me.button72.UseVisualStyleBackColor = True
        '
        'Button89
        '
        Me.Button89.Location = New System.Drawing.Point(507, 32)
        Me.Button89.Name = "Button89"
        Me.Button89.Size = New System.Drawing.Size(120, 23)
        Me.Button89.TabIndex = 10
        Me.Button89.Text = "Before The Decision: "
        Me.Button89.UseVisualStyleBackColor = True
        '
        'Button90
        '
        Me.Button90.Location = New System.Drawing.Point(633, 32)
        Me.Button90.Name = "Button90"
        Me.Button90.Size = New System.Drawing.Size(120, 23)
        Me.Button90.TabIndex = 11
        Me.Button90.Text = "After The Decision: "
        Me.Button90.UseVisualStyleBackColor = True
        '
        'Button91
        '
        Me.Button91.Location = New System.Drawing.Point(3, 61)
        Me.Button91.Name = "Button91"
        Me.Button91.Size = New System.Drawing.Size(120, 23)
        Me.Button91.TabIndex = 12
        Me.Button91.Text = "Present: "
        Me.Button91.UseVisualStyleBackColor = True
        '
        'Button112
        '
        Me.Button112.Location = New System.Drawing.Point(129, 61)
        Me.Button112.Name = "Button112"
        Me.Button112.Size = New System.Drawing.Size(120, 23)
        Me.Button112.TabIndex = 13
        Me.Button112.Text = "Imperfect: "
        Me.Button112.UseVisualStyleBackColor = True
        '
        'Button113
        '
        Me.Button113.Location = New System.Drawing.Point(255, 61)
        Me.Button113.Name = "Button113"
        Me.Button113.Size = New System.Drawing.Size(120, 23)
        Me.Button113.TabIndex = 14
        Me.Button113.Text = "Past: "
        Me.Button113.UseVisualStyleBackColor = True
        '
        'Button114
        '
        Me.Button114.Location = New System.Drawing.Point(381, 61)
        Me.Button114.Name = "Button114"
        Me.Button114.Size = New System.Drawing.Size(120, 23)
        Me.Button114.TabIndex = 15
        Me.Button114.Text = "Later Past: "
        Me.Button114.UseVisualStyleBackColor = True
        '
        'Button115
        '
        Me.Button115.Location = New System.Drawing.Point(507, 61)
        Me.Button115.Name = "Button115"
        Me.Button115.Size = New System.Drawing.Size(120, 23)
        Me.Button115.TabIndex = 16
        Me.Button115.Text = "Aorist: "
        Me.Button115.UseVisualStyleBackColor = True
        '
        'Button116
        '
        Me.Button116.Location = New System.Drawing.Point(633, 61)
        Me.Button116.Name = "Button116"
        Me.Button116.Size = New System.Drawing.Size(120, 23)
        Me.Button116.TabIndex = 17
        Me.Button116.Text = "Perfect: "
        Me.Button116.UseVisualStyleBackColor = True
        '
        'Button117
        '
        Me.Button117.Location = New System.Drawing.Point(3, 90)
        Me.Button117.Name = "Button117"
        Me.Button117.Size = New System.Drawing.Size(120, 23)
        Me.Button117.TabIndex = 18
        Me.Button117.Text = "Present: "
        Me.Button117.UseVisualStyleBackColor = True
        '
        'Button118
        '
        Me.Button118.Location = New System.Drawing.Point(129, 90)
        Me.Button118.Name = "Button118"
        Me.Button118.Size = New System.Drawing.Size(120, 23)
        Me.Button118.TabIndex = 19
        Me.Button118.Text = "Imperfect: "
        Me.Button118.UseVisualStyleBackColor = True
        '
        'Button119
        '
        Me.Button119.Location = New System.Drawing.Point(255, 90)
        Me.Button119.Name = "Button119"
        Me.Button119.Size = New System.Drawing.Size(120, 23)
        Me.Button119.TabIndex = 20
        Me.Button119.Text = "Aorist: "
        Me.Button119.UseVisualStyleBackColor = True
        '
        'Button120
        '
        Me.Button120.Location = New System.Drawing.Point(381, 90)
        Me.Button120.Name = "Button120"
        Me.Button120.Size = New System.Drawing.Size(120, 23)
        Me.Button120.TabIndex = 21
        Me.Button120.Text = "Perfect: "
        Me.Button120.UseVisualStyleBackColor = True
        '
        'Button121
        '
        Me.Button121.Location = New System.Drawing.Point(507, 90)
        Me.Button121.Name = "Button121"
        Me.Button121.Size = New System.Drawing.Size(120, 23)
        Me.Button121.TabIndex = 22
        Me.Button121.Text = "Past: "
        Me.Button121.UseVisualStyleBackColor = True
        '
        'Button122
        '
        Me.Button122.Location = New System.Drawing.Point(633, 90)
        Me.Button122.Name = "Button122"
        Me.Button122.Size = New System.Drawing.Size(120, 23)
        Me.Button122.TabIndex = 23
        Me.Button122.Text = "Later Past: "
        Me.Button122.UseVisualStyleBackColor = True
        '
        'Button123
        '
        Me.Button123.Location = New System.Drawing.Point(3, 119)
        Me.Button123.Name = "Button123"
        Me.Button123.Size = New System.Drawing.Size(120, 23)
        Me.Button123.TabIndex = 24
        Me.Button123.Text = "Present: "
        Me.Button123.UseVisualStyleBackColor = True
        '
        'Button124
        '
        Me.Button124.Location = New System.Drawing.Point(129, 119)
        Me.Button124.Name = "Button124"
        Me.Button124.Size = New System.Drawing.Size(120, 23)
        Me.Button124.TabIndex = 25
        Me.Button124.Text = "Imperfect: "
        Me.Button124.UseVisualStyleBackColor = True
        '
        'Button125
        '
        Me.Button125.Location = New System.Drawing.Point(255, 119)
        Me.Button125.Name = "Button125"
        Me.Button125.Size = New System.Drawing.Size(120, 23)
        Me.Button125.TabIndex = 26
        Me.Button125.Text = "Aorist: "
        Me.Button125.UseVisualStyleBackColor = True
        '
        'Button126
        '
        Me.Button126.Location = New System.Drawing.Point(381, 119)
        Me.Button126.Name = "Button126"
        Me.Button126.Size = New System.Drawing.Size(120, 23)
        Me.Button126.TabIndex = 27
        Me.Button126.Text = "Perfect: "
        Me.Button126.UseVisualStyleBackColor = True
        '
        'Button127
        '
        Me.Button127.Location = New System.Drawing.Point(507, 119)
        Me.Button127.Name = "Button127"
        Me.Button127.Size = New System.Drawing.Size(120, 23)
        Me.Button127.TabIndex = 28
        Me.Button127.Text = "Past: "
        Me.Button127.UseVisualStyleBackColor = True
        '
        'Button128
        '
        Me.Button128.Location = New System.Drawing.Point(633, 119)
        Me.Button128.Name = "Button128"
        Me.Button128.Size = New System.Drawing.Size(120, 23)
        Me.Button128.TabIndex = 29
        Me.Button128.Text = "Later Past: "
        Me.Button128.UseVisualStyleBackColor = True
        '
        'Button129
        '
        Me.Button129.Location = New System.Drawing.Point(3, 148)
        Me.Button129.Name = "Button129"
        Me.Button129.Size = New System.Drawing.Size(120, 23)
        Me.Button129.TabIndex = 30
        Me.Button129.Text = "Future: "
        Me.Button129.UseVisualStyleBackColor = True
        '
        'Button130
        '
        Me.Button130.Location = New System.Drawing.Point(129, 148)
        Me.Button130.Name = "Button130"
        Me.Button130.Size = New System.Drawing.Size(120, 23)
        Me.Button130.TabIndex = 31
        Me.Button130.Text = "Future Perfect: "
        Me.Button130.UseVisualStyleBackColor = True
        '
        'Button131
        '
        Me.Button131.Location = New System.Drawing.Point(255, 148)
        Me.Button131.Name = "Button131"
        Me.Button131.Size = New System.Drawing.Size(120, 23)
        Me.Button131.TabIndex = 32
        Me.Button131.Text = "Past Perfect: "
        Me.Button131.UseVisualStyleBackColor = True
        '
        'Button132
        '
        Me.Button132.Location = New System.Drawing.Point(381, 148)
        Me.Button132.Name = "Button132"
        Me.Button132.Size = New System.Drawing.Size(120, 23)
        Me.Button132.TabIndex = 33
        Me.Button132.Text = "Past Better Be: "
        Me.Button132.UseVisualStyleBackColor = True
        '
        'Button133
        '
        Me.Button133.Location = New System.Drawing.Point(507, 148)
        Me.Button133.Name = "Button133"
        Me.Button133.Size = New System.Drawing.Size(120, 23)
        Me.Button133.TabIndex = 34
        Me.Button133.Text = "Present Better Be: "
        Me.Button133.UseVisualStyleBackColor = True
        '
        'Button134
        '
        Me.Button134.Location = New System.Drawing.Point(633, 148)
        Me.Button134.Name = "Button134"
        Me.Button134.Size = New System.Drawing.Size(120, 23)
        Me.Button134.TabIndex = 35
        Me.Button134.Text = "Hopeless Past: "
        Me.Button134.UseVisualStyleBackColor = True
        '
        'Button135
        '
        Me.Button135.Location = New System.Drawing.Point(3, 177)
        Me.Button135.Name = "Button135"
        Me.Button135.Size = New System.Drawing.Size(120, 23)
        Me.Button135.TabIndex = 36
        Me.Button135.Text = "Present: "
        Me.Button135.UseVisualStyleBackColor = True
        '
        'Button136
        '
        Me.Button136.Location = New System.Drawing.Point(129, 177)
        Me.Button136.Name = "Button136"
        Me.Button136.Size = New System.Drawing.Size(120, 23)
        Me.Button136.TabIndex = 37
        Me.Button136.Text = "Imperfect: "
        Me.Button136.UseVisualStyleBackColor = True
        '
        'Button137
        '
        Me.Button137.Location = New System.Drawing.Point(255, 177)
        Me.Button137.Name = "Button137"
        Me.Button137.Size = New System.Drawing.Size(120, 23)
        Me.Button137.TabIndex = 38
        Me.Button137.Text = "Past: "
        Me.Button137.UseVisualStyleBackColor = True
        '
        'Panel03
        '
        Me.Panel03.Controls.Add(Me.Button138)
        Me.Panel03.Controls.Add(Me.Button139)
        Me.Panel03.Controls.Add(Me.Button140)
        Me.Panel03.Controls.Add(Me.Button141)
        Me.Panel03.Controls.Add(Me.Button142)
        Me.Panel03.Controls.Add(Me.Button143)
        Me.Panel03.Controls.Add(Me.Button144)
        Me.Panel03.Controls.Add(Me.Button145)
        Me.Panel03.Controls.Add(Me.Button146)
        Me.Panel03.Controls.Add(Me.Button147)
        Me.Panel03.Controls.Add(Me.Button148)
        Me.Panel03.Controls.Add(Me.Button149)
        Me.Panel03.Controls.Add(Me.Button150)
        Me.Panel03.Controls.Add(Me.Button151)
        Me.Panel03.Controls.Add(Me.Button152)
        Me.Panel03.Controls.Add(Me.button153)
        Me.Panel03.Controls.Add(Me.button154)
        Me.Panel03.Controls.Add(Me.button155)
        Me.Panel03.Controls.Add(Me.button156)
        Me.Panel03.Controls.Add(Me.button157)
        Me.Panel03.Controls.Add(Me.button158)
        Me.Panel03.Location = New System.Drawing.Point(140, 12)
        Me.Panel03.Name = "Panel03"
        Me.Panel03.Size = New System.Drawing.Size(759, 119)
        Me.Panel03.TabIndex = 17
        '
        'Button138
        '
        Me.Button138.Location = New System.Drawing.Point(3, 3)
        Me.Button138.Name = "Button138"
        Me.Button138.Size = New System.Drawing.Size(120, 23)
        Me.Button138.TabIndex = 0
        Me.Button138.Text = StringLookup.GetString(-351162622)
        Me.Button138.UseVisualStyleBackColor = True
        '
        'Button139
        '
        Me.Button139.Location = New System.Drawing.Point(129, 3)
        Me.Button139.Name = "Button139"
        Me.Button139.Size = New System.Drawing.Size(120, 23)
        Me.Button139.TabIndex = 1
        Me.Button139.Text = StringLookup.GetString(-351162545)
        Me.Button139.UseVisualStyleBackColor = True
        '
        'Button140
        '
        Me.Button140.Location = New System.Drawing.Point(255, 3)
        Me.Button140.Name = "Button140"
        Me.Button140.Size = New System.Drawing.Size(120, 23)
        Me.Button140.TabIndex = 2
        Me.Button140.Text = StringLookup.GetString(-351163139)
        Me.Button140.UseVisualStyleBackColor = True
        '
        'Button141
        '
        Me.Button141.Location = New System.Drawing.Point(381, 3)
        Me.Button141.Name = "Button141"
        Me.Button141.Size = New System.Drawing.Size(120, 23)
        Me.Button141.TabIndex = 3
        Me.Button141.Text = StringLookup.GetString(-351163350)
        Me.Button141.UseVisualStyleBackColor = True
        '
        'Button142
        '
        Me.Button142.Location = New System.Drawing.Point(507, 3)
        Me.Button142.Name = "Button142"
        Me.Button142.Size = New System.Drawing.Size(120, 23)
        Me.Button142.TabIndex = 4
        Me.Button142.Text = StringLookup.GetString(-351163322)
        Me.Button142.UseVisualStyleBackColor = True
        '
        'Button143
        '
        Me.Button143.Location = New System.Drawing.Point(633, 3)
        Me.Button143.Name = "Button143"
        Me.Button143.Size = New System.Drawing.Size(120, 23)
        Me.Button143.TabIndex = 5
        Me.Button143.Text = StringLookup.GetString(-351162907)
        Me.Button143.UseVisualStyleBackColor = True
        '
        'Button144
        '
        Me.Button144.Location = New System.Drawing.Point(3, 32)
        Me.Button144.Name = "Button144"
        Me.Button144.Size = New System.Drawing.Size(120, 23)
        Me.Button144.TabIndex = 6
        Me.Button144.Text = StringLookup.GetString(-351163122)
        Me.Button144.UseVisualStyleBackColor = True
        '
        'Button145
        '
        Me.Button145.Location = New System.Drawing.Point(129, 32)
        Me.Button145.Name = "Button145"
        Me.Button145.Size = New System.Drawing.Size(120, 23)
        Me.Button145.TabIndex = 7
        Me.Button145.Text = StringLookup.GetString(-351161685)
        Me.Button145.UseVisualStyleBackColor = True
        '
        'Button146
        '
        Me.Button146.Location = New System.Drawing.Point(255, 32)
        Me.Button146.Name = "Button146"
        Me.Button146.Size = New System.Drawing.Size(120, 23)
        Me.Button146.TabIndex = 8
        Me.Button146.Text = StringLookup.GetString(-351161655)
        Me.Button146.UseVisualStyleBackColor = True
        '
        'Button147
        '
        Me.Button147.Location = New System.Drawing.Point(381, 32)
        Me.Button147.Name = "Button147"
        Me.Button147.Size = New System.Drawing.Size(120, 23)
        Me.Button147.TabIndex = 9
        Me.Button147.Text = StringLookup.GetString(-351161754)
        Me.Button147.UseVisualStyleBackColor = True
        '
        'Button148
        '
        Me.Button148.Location = New System.Drawing.Point(507, 32)
        Me.Button148.Name = "Button148"
        Me.Button148.Size = New System.Drawing.Size(120, 23)
        Me.Button148.TabIndex = 10
        Me.Button148.Text = StringLookup.GetString(-351161467)
        Me.Button148.UseVisualStyleBackColor = True
        '
        'Button149
        '
        Me.Button149.Location = New System.Drawing.Point(633, 32)
        Me.Button149.Name = "Button149"
        Me.Button149.Size = New System.Drawing.Size(120, 23)
        Me.Button149.TabIndex = 11
        Me.Button149.Text = StringLookup.GetString(-351161562)
        Me.Button149.UseVisualStyleBackColor = True
        '
        'Button150
        '
        Me.Button150.Location = New System.Drawing.Point(3, 61)
        Me.Button150.Name = "Button150"
        Me.Button150.Size = New System.Drawing.Size(120, 23)
        Me.Button150.TabIndex = 12
        Me.Button150.Text = StringLookup.GetString(-351162189)
        Me.Button150.UseVisualStyleBackColor = True
        '
        'Button151
        '
        Me.Button151.Location = New System.Drawing.Point(129, 61)
        Me.Button151.Name = "Button151"
        Me.Button151.Size = New System.Drawing.Size(120, 23)
        Me.Button151.TabIndex = 13
        Me.Button151.Text = StringLookup.GetString(-351162157)
        Me.Button151.UseVisualStyleBackColor = True
        '
        'Button152
        '
        Me.Button152.Location = New System.Drawing.Point(255, 61)
        Me.Button152.Name = "Button152"
        Me.Button152.Size = New System.Drawing.Size(120, 23)
        Me.Button152.TabIndex = 14
        Me.Button152.Text = StringLookup.GetString(-351162253)
        Me.Button152.UseVisualStyleBackColor = True
        '
        'button153
        '
        Me.button153.Location = New System.Drawing.Point(381, 61)
        Me.button153.Name = "button153"
        Me.button153.Size = New System.Drawing.Size(120, 23)
        Me.button153.TabIndex = 15
        Me.button153.Text = StringLookup.GetString(-351161963)
        Me.button153.UseVisualStyleBackColor = True
        '
        'button154
        '
        Me.button154.Location = New System.Drawing.Point(507, 61)
        Me.button154.Name = "button154"
        Me.button154.Size = New System.Drawing.Size(120, 23)
        Me.button154.TabIndex = 16
        Me.button154.Text = StringLookup.GetString(-351162056)
        Me.button154.UseVisualStyleBackColor = True
        '
        'button155
        '
        Me.button155.Location = New System.Drawing.Point(633, 61)
        Me.button155.Name = "button155"
        Me.button155.Size = New System.Drawing.Size(120, 23)
        Me.button155.TabIndex = 17
        Me.button155.Text = StringLookup.GetString(-351162019)
        Me.button155.UseVisualStyleBackColor = True
        '
        'button156
        '
        Me.button156.Location = New System.Drawing.Point(3, 90)
        Me.button156.Name = "button156"
        Me.button156.Size = New System.Drawing.Size(120, 23)
        Me.button156.TabIndex = 18
        Me.button156.Text = StringLookup.GetString(-351160593)
        Me.button156.UseVisualStyleBackColor = True
        '
        'button157
        '
        Me.button157.Location = New System.Drawing.Point(129, 90)
        Me.button157.Name = "button157"
        Me.button157.Size = New System.Drawing.Size(120, 23)
        Me.button157.TabIndex = 19
        Me.button157.Text = StringLookup.GetString(-351160717)
        Me.button157.UseVisualStyleBackColor = True
        '
        'button158
        '
        Me.button158.Location = New System.Drawing.Point(255, 90)
        Me.button158.Name = "button158"
        Me.button158.Size = New System.Drawing.Size(120, 23)
        Me.button158.TabIndex = 20
        Me.button158.Text = StringLookup.GetString(-351160425)
        Me.button158.UseVisualStyleBackColor = True
        '
        'Panel012
        '
        Me.Panel012.Controls.Add(Me.button159)
        Me.Panel012.Controls.Add(Me.button160)
        Me.Panel012.Controls.Add(Me.button161)
        Me.Panel012.Controls.Add(Me.button162)
        Me.Panel012.Controls.Add(Me.button163)
        Me.Panel012.Controls.Add(Me.button164)
        Me.Panel012.Controls.Add(Me.button165)
        Me.Panel012.Controls.Add(Me.button166)
        Me.Panel012.Controls.Add(Me.button167)
        Me.Panel012.Controls.Add(Me.button168)
        Me.Panel012.Controls.Add(Me.button169)
        Me.Panel012.Controls.Add(Me.button170)
        Me.Panel012.Controls.Add(Me.button171)
        Me.Panel012.Controls.Add(Me.button172)
        Me.Panel012.Controls.Add(Me.button173)
        Me.Panel012.Controls.Add(Me.button174)
        Me.Panel012.Controls.Add(Me.button175)
        Me.Panel012.Controls.Add(Me.button176)
        Me.Panel012.Controls.Add(Me.button177)
        Me.Panel012.Controls.Add(Me.button178)
        Me.Panel012.Controls.Add(Me.button179)
        Me.Panel012.Controls.Add(Me.button180)
        Me.Panel012.Controls.Add(Me.button181)
        Me.Panel012.Controls.Add(Me.button182)
        Me.Panel012.Controls.Add(Me.button183)
        Me.Panel012.Controls.Add(Me.Button184)
        Me.Panel012.Controls.Add(Me.button185)
        Me.Panel012.Controls.Add(Me.PageTwoLink)
        Me.Panel012.Controls.Add(Me.PageOneLink)
        Me.Panel012.Location = New System.Drawing.Point(140, 137)
        Me.Panel012.Name = "Panel012"
        Me.Panel012.Size = New System.Drawing.Size(759, 170)
        Me.Panel012.TabIndex = 18
        '
        'button159
        '
        Me.button159.Location = New System.Drawing.Point(3, 3)
        Me.button159.Name = "button159"
        Me.button159.Size = New System.Drawing.Size(120, 23)
        Me.button159.TabIndex = 0
        Me.button159.Text = StringLookup.GetString(-351160521)
        Me.button159.UseVisualStyleBackColor = True
        '
        'button160
        '
        Me.button160.Location = New System.Drawing.Point(129, 3)
        Me.button160.Name = "button160"
        Me.button160.Size = New System.Drawing.Size(120, 23)
        Me.button160.TabIndex = 1
        Me.button160.Text = StringLookup.GetString(-351160460)
        Me.button160.UseVisualStyleBackColor = True
        '
        'button161
        '
        Me.button161.Location = New System.Drawing.Point(255, 3)
        Me.button161.Name = "button161"
        Me.button161.Size = New System.Drawing.Size(120, 23)
        Me.button161.TabIndex = 2
        Me.button161.Text = StringLookup.GetString(-351160503)
        Me.button161.UseVisualStyleBackColor = True
        '
        'button162
        '
        Me.button162.Location = New System.Drawing.Point(381, 3)
        Me.button162.Name = "button162"
        Me.button162.Size = New System.Drawing.Size(120, 23)
        Me.button162.TabIndex = 3
        Me.button162.Text = StringLookup.GetString(-351161188)
        Me.button162.UseVisualStyleBackColor = True
        '
        'button163
        '
        Me.button163.Location = New System.Drawing.Point(507, 3)
        Me.button163.Name = "button163"
        Me.button163.Size = New System.Drawing.Size(120, 23)
        Me.button163.TabIndex = 4
        Me.button163.Text = StringLookup.GetString(-351161126)
        Me.button163.UseVisualStyleBackColor = True
        '
        'button164
        '
        Me.button164.Location = New System.Drawing.Point(633, 3)
        Me.button164.Name = "button164"
        Me.button164.Size = New System.Drawing.Size(120, 23)
        Me.button164.TabIndex = 5
        Me.button164.Text = StringLookup.GetString(-351161326)
        Me.button164.UseVisualStyleBackColor = True
        '
        'button165
        '
        Me.button165.Location = New System.Drawing.Point(3, 32)
        Me.button165.Name = "button165"
        Me.button165.Size = New System.Drawing.Size(120, 23)
        Me.button165.TabIndex = 6
        Me.button165.Text = StringLookup.GetString(-351161237)
        Me.button165.UseVisualStyleBackColor = True
        '
        'button166
        '
        Me.button166.Location = New System.Drawing.Point(129, 32)
        Me.button166.Name = "button166"
        Me.button166.Size = New System.Drawing.Size(120, 23)
        Me.button166.TabIndex = 7
        Me.button166.Text = StringLookup.GetString(-351161267)
        Me.button166.UseVisualStyleBackColor = True
        '
        'button167
        '
        Me.button167.Location = New System.Drawing.Point(255, 32)
        Me.button167.Name = "button167"
        Me.button167.Size = New System.Drawing.Size(120, 23)
        Me.button167.TabIndex = 8
        Me.button167.Text = StringLookup.GetString(-351160955)
        Me.button167.UseVisualStyleBackColor = True
        '
        'button168
        '
        Me.button168.Location = New System.Drawing.Point(381, 32)
        Me.button168.Name = "button168"
        Me.button168.Size = New System.Drawing.Size(120, 23)
        Me.button168.TabIndex = 9
        Me.button168.Text = StringLookup.GetString(-351160877)
        Me.button168.UseVisualStyleBackColor = True
        '
        'button169
        '
        Me.button169.Location = New System.Drawing.Point(507, 32)
        Me.button169.Name = "button169"
        Me.button169.Size = New System.Drawing.Size(120, 23)
        Me.button169.TabIndex = 10
        Me.button169.Text = StringLookup.GetString(-351161044)
        Me.button169.UseVisualStyleBackColor = True
        '
        'button170
        '
        Me.button170.Location = New System.Drawing.Point(633, 32)
        Me.button170.Name = "button170"
        Me.button170.Size = New System.Drawing.Size(120, 23)
        Me.button170.TabIndex = 11
        Me.button170.Text = StringLookup.GetString(-351160975)
        Me.button170.UseVisualStyleBackColor = True
        '
        'button171
        '
        Me.button171.Location = New System.Drawing.Point(3, 61)
        Me.button171.Name = "button171"
        Me.button171.Size = New System.Drawing.Size(120, 23)
        Me.button171.TabIndex = 12
        Me.button171.Text = StringLookup.GetString(-351160996)
        Me.button171.UseVisualStyleBackColor = True
        '
        'button172
        '
        Me.button172.Location = New System.Drawing.Point(129, 61)
        Me.button172.Name = "button172"
        Me.button172.Size = New System.Drawing.Size(120, 23)
        Me.button172.TabIndex = 13
        Me.button172.Text = StringLookup.GetString(-351159646)
        Me.button172.UseVisualStyleBackColor = True
        '
        'button173
        '
        Me.button173.Location = New System.Drawing.Point(255, 61)
        Me.button173.Name = "button173"
        Me.button173.Size = New System.Drawing.Size(120, 23)
        Me.button173.TabIndex = 14
        Me.button173.Text = StringLookup.GetString(-351159668)
        Me.button173.UseVisualStyleBackColor = True
        '
        'button174
        '
        Me.button174.Location = New System.Drawing.Point(381, 61)
        Me.button174.Name = "button174"
        Me.button174.Size = New System.Drawing.Size(120, 23)
        Me.button174.TabIndex = 15
        Me.button174.Text = StringLookup.GetString(-351159606)
        Me.button174.UseVisualStyleBackColor = True
        '
        'button175
        '
        Me.button175.Location = New System.Drawing.Point(507, 61)
        Me.button175.Name = "button175"
        Me.button175.Size = New System.Drawing.Size(120, 23)
        Me.button175.TabIndex = 16
        Me.button175.Text = StringLookup.GetString(-351159795)
        Me.button175.UseVisualStyleBackColor = True
        '
        'button176
        '
        Me.button176.Location = New System.Drawing.Point(633, 61)
        Me.button176.Name = "button176"
        Me.button176.Size = New System.Drawing.Size(120, 23)
        Me.button176.TabIndex = 17
        Me.button176.Text = StringLookup.GetString(-351159340)
        Me.button176.UseVisualStyleBackColor = True
        '
        'button177
        '
        Me.button177.Location = New System.Drawing.Point(3, 90)
        Me.button177.Name = "button177"
        Me.button177.Size = New System.Drawing.Size(120, 23)
        Me.button177.TabIndex = 18
        Me.button177.Text = StringLookup.GetString(-351160137)
        Me.button177.UseVisualStyleBackColor = True
        '
        'button178
        '
        Me.button178.Location = New System.Drawing.Point(129, 90)
        Me.button178.Name = "button178"
        Me.button178.Size = New System.Drawing.Size(120, 23)
        Me.button178.TabIndex = 19
        Me.button178.Text = StringLookup.GetString(-351160306)
        Me.button178.UseVisualStyleBackColor = True
        '
        'button179
        '
        Me.button179.Location = New System.Drawing.Point(255, 90)
        Me.button179.Name = "button179"
        Me.button179.Size = New System.Drawing.Size(120, 23)
        Me.button179.TabIndex = 20
        Me.button179.Text = StringLookup.GetString(-351159856)
        Me.button179.UseVisualStyleBackColor = True
        '
        'button180
        '
        Me.button180.Location = New System.Drawing.Point(381, 90)
        Me.button180.Name = "button180"
        Me.button180.Size = New System.Drawing.Size(120, 23)
        Me.button180.TabIndex = 21
        Me.button180.Text = StringLookup.GetString(-351158594)
        Me.button180.UseVisualStyleBackColor = True
        '
        'button181
        '
        Me.button181.Location = New System.Drawing.Point(507, 90)
        Me.button181.Name = "button181"
        Me.button181.Size = New System.Drawing.Size(120, 23)
        Me.button181.TabIndex = 22
        Me.button181.Text = StringLookup.GetString(-351158781)
        Me.button181.UseVisualStyleBackColor = True
        '
        'button182
        '
        Me.button182.Location = New System.Drawing.Point(633, 90)
        Me.button182.Name = "button182"
        Me.button182.Size = New System.Drawing.Size(120, 23)
        Me.button182.TabIndex = 23
        Me.button182.Text = StringLookup.GetString(-351158315)
        Me.button182.UseVisualStyleBackColor = True
        '
        'button183
        '
        Me.button183.Location = New System.Drawing.Point(3, 119)
        Me.button183.Name = "button183"
        Me.button183.Size = New System.Drawing.Size(120, 23)
        Me.button183.TabIndex = 24
        Me.button183.Text = StringLookup.GetString(-351159124)
        Me.button183.UseVisualStyleBackColor = True
        '
        'Button184
        '
        Me.Button184.Location = New System.Drawing.Point(129, 119)
        Me.Button184.Name = "Button184"
        Me.Button184.Size = New System.Drawing.Size(120, 23)
        Me.Button184.TabIndex = 25
        Me.Button184.Text = StringLookup.GetString(-351159184)
        Me.Button184.UseVisualStyleBackColor = True
        '
        'button185
        '
        Me.button185.Location = New System.Drawing.Point(255, 119)
        Me.button185.Name = "button185"
        Me.button185.Size = New System.Drawing.Size(120, 23)
        Me.button185.TabIndex = 26
        Me.button185.Text = "Οἴς"
        Me.button185.UseVisualStyleBackColor = True
        '
        'PageTwoLink
        '
        Me.PageTwoLink.AutoSize = True
        Me.PageTwoLink.Location = New System.Drawing.Point(3, 151)
        Me.PageTwoLink.Name = "PageTwoLink"
        Me.PageTwoLink.Size = New System.Drawing.Size(63, 13)
        Me.PageTwoLink.TabIndex = 27
        Me.PageTwoLink.TabStop = True
        Me.PageTwoLink.Text = "PageTwoLink"
        '
        'PageOneLink
        '
        Me.PageOneLink.AutoSize = True
        Me.PageOneLink.Location = New System.Drawing.Point(129, 151)
        Me.PageOneLink.Name = "PageOneLink"
        Me.PageOneLink.Size = New System.Drawing.Size(63, 13)
        Me.PageOneLink.TabIndex = 28
        Me.PageOneLink.TabStop = True
        Me.PageOneLink.Text = "PageOneLink"
        '
        'ContentPanel
        '
        Me.ContentPanel.Controls.Add(Me.Button186)
        Me.ContentPanel.Controls.Add(Me.button187)
        Me.ContentPanel.Controls.Add(Me.Button188)
        Me.ContentPanel.Controls.Add(Me.button189)
        Me.ContentPanel.Location = New System.Drawing.Point(140, 12)
        Me.ContentPanel.Name = "ContentPanel"
        Me.ContentPanel.Size = New System.Drawing.Size(759, 32)
        Me.ContentPanel.TabIndex = 19
        '
        'Button186
        '
        Me.Button186.Location = New System.Drawing.Point(3, 3)
        Me.Button186.Name = "Button186"
        Me.Button186.Size = New System.Drawing.Size(120, 23)
        Me.Button186.TabIndex = 0
        Me.Button186.Text = "If you"
        Me.Button186.UseVisualStyleBackColor = True
        '
        'button187
        '
        Me.button187.Location = New System.Drawing.Point(129, 3)
        Me.button187.Name = "button187"
        Me.button187.Size = New System.Drawing.Size(120, 23)
        Me.button187.TabIndex = 1
        Me.button187.Text = "If you"
        Me.button187.UseVisualStyleBackColor = True
        '
        'Button188
        '
        Me.Button188.Location = New System.Drawing.Point(255, 3)
        Me.Button188.Name = "Button188"
        Me.Button188.Size = New System.Drawing.Size(120, 23)
        Me.Button188.TabIndex = 2
        Me.Button188.Text = "If you"
        Me.Button188.UseVisualStyleBackColor = True
        '
        'button189
        '
        Me.button189.Location = New System.Drawing.Point(381, 3)
        Me.button189.Name = "button189"
        Me.button189.Size = New System.Drawing.Size(120, 23)
        Me.button189.TabIndex = 3
        Me.button189.Text = "If you"
        Me.button189.UseVisualStyleBackColor = True
        '
        'Form6
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(911, 529)
        Me.Controls.Add(Me.TextBox05)
        Me.Controls.Add(Me.TextBox02)
        Me.Controls.Add(Me.TextBox04)
        Me.Controls.Add(Me.TextBox03)
        Me.Controls.Add(Me.TextBox01)
        Me.Controls.Add(Me.button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.button4)
        Me.Controls.Add(Me.LinkLabel03)
        Me.Controls.Add(Me.LinkLabel02)
        Me.Controls.Add(Me.LinkLabel012)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.LinkLabel3)
        Me.Controls.Add(Me.Panel01)
        Me.Controls.Add(Me.Panel02)
        Me.Controls.Add(Me.Panel03)
        Me.Controls.Add(Me.Panel012)
        Me.Controls.Add(Me.ContentPanel)
        Me.KeyPreview = True
        Me.Name = "Form6"
        Me.Text = StringLookup.GetString(-351156700)
        Me.Panel01.ResumeLayout(False)
        Me.Panel01.PerformLayout()
        Me.Panel02.ResumeLayout(False)
        Me.Panel02.PerformLayout()
        Me.Panel03.ResumeLayout(False)
        Me.Panel03.PerformLayout()
        Me.Panel012.ResumeLayout(False)
        Me.Panel012.PerformLayout()
        Me.ContentPanel.ResumeLayout(False)
        Me.ContentPanel.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
        '
        'Attachments
        '
        AddHandler Me.Button5.Click, AddressOf Me.ShowTitleMessage
        AddHandler Me.Button6.Click, AddressOf Me.ShowDetailsLinkOne
        AddHandler Me.button7.Click, AddressOf Me.ShowDetailsLinkTwo
        AddHandler Me.Button8.Click, AddressOf Me.ShowDetailsLinkThree
        AddHandler Me.Button9.Click, AddressOf Me.ShowReportItem01
        AddHandler Me.Button10.Click, AddressOf Me.ShowReportItem02
        AddHandler Me.button11.Click, AddressOf Me.ShowReportItem03
        AddHandler Me.Button12.Click, AddressOf Me.ShowReportItem04
        AddHandler Me.button13.Click, AddressOf Me.ShowReportItem05
        AddHandler Me.button14.Click, AddressOf Me.ShowReportItem06
        AddHandler Me.button15.Click, AddressOf Me.ShowReportItem07
        AddHandler Me.button16.Click, AddressOf Me.ShowReportItem08
        AddHandler Me.button17.Click, AddressOf Me.ShowReportItem09
        AddHandler Me.button18.Click, AddressOf Me.ShowReportItem10
        AddHandler Me.button19.Click, AddressOf Me.ShowReportItem11
        AddHandler Me.button20.Click, AddressOf Me.ShowReportItem12
        AddHandler Me.Button21.Click, AddressOf Me.ShowReportItem13
        AddHandler Me.Button22.Click, AddressOf Me.ShowReportItem14
        AddHandler Me.Button23.Click, AddressOf Me.ShowReportItem15
        AddHandler Me.button24.Click, AddressOf Me.ShowReportItem16
        AddHandler Me.button25.Click, AddressOf Me.ShowReportItem17
        AddHandler Me.button26.Click, AddressOf Me.ShowReportItem18
        AddHandler Me.button27.Click, AddressOf Me.ShowReportItem19
        AddHandler Me.button28.Click, AddressOf Me.ShowReportItem20
        AddHandler Me.Button29.Click, AddressOf Me.ShowReportItem21
        AddHandler Me.Button30.Click, AddressOf Me.ShowReportItem22
        AddHandler Me.button31.Click, AddressOf Me.ShowReportItem23
        AddHandler Me.button32.Click, AddressOf Me.ShowReportItem24
        AddHandler Me.button33.Click, AddressOf Me.ShowReportItem25
        AddHandler Me.button34.Click, AddressOf Me.ShowReportItem26
        AddHandler Me.button35.Click, AddressOf Me.ShowReportItem27
        AddHandler Me.Button36.Click, AddressOf Me.ShowReportItem28
        AddHandler Me.button37.Click, AddressOf Me.ShowReportItem29
        AddHandler Me.button38.Click, AddressOf Me.ShowReportItem30
        AddHandler Me.button39.Click, AddressOf Me.ShowReportItem31
        AddHandler Me.button40.Click, AddressOf Me.ShowReportItem32
        AddHandler Me.button41.Click, AddressOf Me.ShowReportItem33
        AddHandler Me.button42.Click, AddressOf Me.ShowReportItem34
        AddHandler Me.button43.Click, AddressOf Me.ShowReportItem35
        AddHandler Me.button44.Click, AddressOf Me.ShowReportItem36
        AddHandler Me.button45.Click, AddressOf Me.ShowReportItem37
        AddHandler Me.button46.Click, AddressOf Me.ShowReportItem38
        AddHandler Me.button47.Click, AddressOf Me.ShowReportItem39
        AddHandler Me.button48.Click, AddressOf Me.ShowReportItem40
        AddHandler Me.Button49.Click, AddressOf Me.ShowReportItem41
        AddHandler Me.Button50.Click, AddressOf Me.ShowReportItem42
        AddHandler Me.Button51.Click, AddressOf Me.ShowReportItem43
        AddHandler Me.Button52.Click, AddressOf Me.ShowReportItem44
        AddHandler Me.Button53.Click, AddressOf Me.ShowReportItem45
        AddHandler Me.Button54.Click, AddressOf Me.ShowReportItem46
        AddHandler Me.Button55.Click, AddressOf Me.ShowReportItem47
        AddHandler Me.Button56.Click, AddressOf Me.ShowReportItem48
        AddHandler Me.Button57.Click, AddressOf Me.ShowReportItem49
        AddHandler Me.Button58.Click, AddressOf Me.ShowReportItem50
        AddHandler Me.Button59.Click, AddressOf Me.ShowReportItem51
        AddHandler Me.Button60.Click, AddressOf Me.ShowReportItem52
        AddHandler Me.Button61.Click, AddressOf Me.ShowReportItem53
        AddHandler Me.Button62.Click, AddressOf Me.ShowReportItem54
        AddHandler Me.Button63.Click, AddressOf Me.ShowNoticeA01
        AddHandler Me.Button64.Click, AddressOf Me.ShowNoticeA02
        AddHandler Me.Button65.Click, AddressOf Me.ShowNoticeA03
        AddHandler Me.Button66.Click, AddressOf Me.ShowNoticeA04
        AddHandler Me.Button67.Click, AddressOf Me.ShowNoticeA05
        AddHandler Me.Button68.Click, AddressOf Me.ShowNoticeA06
        AddHandler Me.Button69.Click, AddressOf Me.ShowNoticeA07
        AddHandler Me.Button70.Click, AddressOf Me.ShowNoticeA08
        AddHandler Me.button71.Click, AddressOf Me.ShowNoticeA09
        AddHandler Me.button72.Click, AddressOf Me.ShowNoticeA10
        AddHandler Me.Button89.Click, AddressOf Me.ShowNoticeA11
        AddHandler Me.Button90.Click, AddressOf Me.ShowNoticeA12
        AddHandler Me.Button3.Click, AddressOf Me.ShowWarningNotice
        AddHandler Me.LinkLabel1.LinkClicked, AddressOf Me.OpenHelpLink
        AddHandler Me.button4.Click, AddressOf Me.ShowInfoNotice
        AddHandler Me.TextBox01.TextChanged, AddressOf Me.LoadInputText
        AddHandler Me.button1.Click, AddressOf Me.ValidateAndRoute
        AddHandler Me.Button2.Click, AddressOf Me.OpenNextFormAndClose
        AddHandler Me.LinkLabel2.LinkClicked, AddressOf Me.OpenSupportLink
        AddHandler Me.LinkLabel3.LinkClicked, AddressOf Me.OpenWebsiteLink
        AddHandler Me.Button91.Click, AddressOf Me.ShowSummaryB01
        AddHandler Me.Button112.Click, AddressOf Me.ShowSummaryB02
        AddHandler Me.Button113.Click, AddressOf Me.ShowSummaryB03
        AddHandler Me.Button114.Click, AddressOf Me.ShowSummaryB04
        AddHandler Me.Button115.Click, AddressOf Me.ShowSummaryB05
        AddHandler Me.Button116.Click, AddressOf Me.ShowSummaryB06
        AddHandler Me.Button117.Click, AddressOf Me.ShowDetailC01
        AddHandler Me.Button118.Click, AddressOf Me.ShowDetailC02
        AddHandler Me.Button119.Click, AddressOf Me.ShowDetailC03
        AddHandler Me.Button120.Click, AddressOf Me.ShowDetailC04
        AddHandler Me.Button121.Click, AddressOf Me.ShowDetailC05
        AddHandler Me.Button122.Click, AddressOf Me.ShowDetailC06
        AddHandler Me.Button123.Click, AddressOf Me.ShowDetailD01
        AddHandler Me.Button124.Click, AddressOf Me.ShowDetailD02
        AddHandler Me.Button125.Click, AddressOf Me.ShowDetailD03
        AddHandler Me.Button126.Click, AddressOf Me.ShowDetailD04
        AddHandler Me.Button127.Click, AddressOf Me.ShowDetailD05
        AddHandler Me.Button128.Click, AddressOf Me.ShowDetailD06
        AddHandler Me.Button129.Click, AddressOf Me.ShowDetailD07
        AddHandler Me.Button130.Click, AddressOf Me.ShowDetailD08
        AddHandler Me.Button131.Click, AddressOf Me.ShowDetailD09
        AddHandler Me.Button132.Click, AddressOf Me.ShowDetailD10
        AddHandler Me.Button133.Click, AddressOf Me.ShowDetailD11
        AddHandler Me.Button134.Click, AddressOf Me.ShowDetailD12
        AddHandler Me.Button135.Click, AddressOf Me.ShowDetailE01
        AddHandler Me.Button136.Click, AddressOf Me.ShowDetailE02
        AddHandler Me.Button137.Click, AddressOf Me.ShowDetailE03
        AddHandler Me.Button138.Click, AddressOf Me.Button138_Click
        AddHandler Me.Button139.Click, AddressOf Me.Button139_Click
        AddHandler Me.Button140.Click, AddressOf Me.Button140_Click
        AddHandler Me.Button141.Click, AddressOf Me.Button141_Click
        AddHandler Me.Button142.Click, AddressOf Me.Button142_Click
        AddHandler Me.Button143.Click, AddressOf Me.Button143_Click
        AddHandler Me.Button144.Click, AddressOf Me.Button144_Click
        AddHandler Me.Button145.Click, AddressOf Me.Button145_Click
        AddHandler Me.Button146.Click, AddressOf Me.Button146_Click
        AddHandler Me.Button147.Click, AddressOf Me.Button147_Click
        AddHandler Me.Button148.Click, AddressOf Me.Button148_Click
        AddHandler Me.Button149.Click, AddressOf Me.Button149_Click
        AddHandler Me.Button150.Click, AddressOf Me.Button150_Click
        AddHandler Me.Button151.Click, AddressOf Me.Button151_Click
        AddHandler Me.Button152.Click, AddressOf Me.Button152_Click
        AddHandler Me.button153.Click, AddressOf Me.button153_Click
        AddHandler Me.button154.Click, AddressOf Me.button154_Click
        AddHandler Me.button155.Click, AddressOf Me.button155_Click
        AddHandler Me.button156.Click, AddressOf Me.button156_Click
        AddHandler Me.button157.Click, AddressOf Me.button157_Click
        AddHandler Me.button158.Click, AddressOf Me.button158_Click
        AddHandler Me.LinkLabel03.LinkClicked, AddressOf Me.ShowMainPanel
        AddHandler Me.LinkLabel02.LinkClicked, AddressOf Me.ShowAlternatePanel
        AddHandler Me.button159.Click, AddressOf Me.button159_Click
        AddHandler Me.button160.Click, AddressOf Me.button160_Click
        AddHandler Me.button161.Click, AddressOf Me.button161_Click
        AddHandler Me.button162.Click, AddressOf Me.button162_Click
        AddHandler Me.button163.Click, AddressOf Me.button163_Click
        AddHandler Me.button164.Click, AddressOf Me.button164_Click
        AddHandler Me.button165.Click, AddressOf Me.button165_Click
        AddHandler Me.button166.Click, AddressOf Me.button166_Click
        AddHandler Me.button167.Click, AddressOf Me.button167_Click
        AddHandler Me.button168.Click, AddressOf Me.ShowEnteredText
        AddHandler Me.button169.Click, AddressOf Me.button169_Click
        AddHandler Me.button170.Click, AddressOf Me.button170_Click
        AddHandler Me.button171.Click, AddressOf Me.button171_Click
        AddHandler Me.button172.Click, AddressOf Me.button172_Click
        AddHandler Me.button173.Click, AddressOf Me.button173_Click
        AddHandler Me.button174.Click, AddressOf Me.button174_Click
        AddHandler Me.button175.Click, AddressOf Me.ShowChoiceOneMessage
        AddHandler Me.button176.Click, AddressOf Me.ShowChoiceTwoMessage
        AddHandler Me.button177.Click, AddressOf Me.ShowChoiceThreeMessage
        AddHandler Me.button178.Click, AddressOf Me.ShowChoiceFourMessage
        AddHandler Me.button179.Click, AddressOf Me.ShowChoiceFiveMessage
        AddHandler Me.button180.Click, AddressOf Me.ShowChoiceSixMessage
        AddHandler Me.button181.Click, AddressOf Me.ShowChoiceSevenMessage
        AddHandler Me.button182.Click, AddressOf Me.ShowChoiceEightMessage
        AddHandler Me.button183.Click, AddressOf Me.ShowChoiceNineMessage
        AddHandler Me.Button184.Click, AddressOf Me.ShowChoiceTenMessage
        AddHandler Me.button185.Click, AddressOf Me.ShowCurrentResult
        AddHandler Me.LinkLabel012.LinkClicked, AddressOf Me.ShowMainPanel2
        AddHandler Me.Button186.Click, AddressOf Me.ShowSummaryMessage
        AddHandler Me.button187.Click, AddressOf Me.ShowDetailMessage
        AddHandler Me.Button188.Click, AddressOf Me.ShowBriefMessage
        AddHandler Me.button189.Click, AddressOf Me.ShowInfoMessage
        AddHandler Me.PageTwoLink.LinkClicked, AddressOf Me.ShowPageTwo
        AddHandler Me.PageOneLink.LinkClicked, AddressOf Me.ShowPageOne
    End Sub
End Class
