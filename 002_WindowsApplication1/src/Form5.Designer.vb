<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form5
    Inherits System.Windows.Forms.Form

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form5))
        Me.FirstButton = New System.Windows.Forms.Button
        Me.SecondButton = New System.Windows.Forms.Button
        Me.ThirdButton = New System.Windows.Forms.Button
        Me.FourthButton = New System.Windows.Forms.Button
        Me.FifthButton = New System.Windows.Forms.Button
        Me.SixthButton = New System.Windows.Forms.Button
        Me.SeventhButton = New System.Windows.Forms.Button
        Me.FirstTextBox = New System.Windows.Forms.TextBox
        Me.SecondTextBox = New System.Windows.Forms.TextBox
        Me.ThirdTextBox = New System.Windows.Forms.TextBox
        Me.FourthTextBox = New System.Windows.Forms.TextBox
        Me.SecondLabel = New System.Windows.Forms.Label
        Me.ThirdLabel = New System.Windows.Forms.Label
        Me.FourthLabel = New System.Windows.Forms.Label
        Me.FifthLabel = New System.Windows.Forms.Label
        Me.SixthLabel = New System.Windows.Forms.Label
        Me.DetailLabelOne = New System.Windows.Forms.Label
        Me.DetailLabelTwo = New System.Windows.Forms.Label
        Me.DetailLabelThree = New System.Windows.Forms.Label
        Me.DetailLabelFour = New System.Windows.Forms.Label
        Me.DetailLabelFive = New System.Windows.Forms.Label
        Me.DetailLabelSix = New System.Windows.Forms.Label
        Me.DetailLabelSeven = New System.Windows.Forms.Label
        Me.EighthButton = New System.Windows.Forms.Button
        Me.FirstLabel = New System.Windows.Forms.Label
        Me.FirstLinkLabel = New System.Windows.Forms.LinkLabel
        Me.NinthButton = New System.Windows.Forms.Button
        Me.SecondLinkLabel = New System.Windows.Forms.LinkLabel
        Me.TenthButton = New System.Windows.Forms.Button
        Me.FirstPanel = New System.Windows.Forms.Panel
        Me.TwelfthButton = New System.Windows.Forms.Button
        Me.SecondPanel = New System.Windows.Forms.Panel
        Me.SeventhLabel = New System.Windows.Forms.Label
        Me.ThirdPanel = New System.Windows.Forms.Panel
        Me.ThirteenthLabel = New System.Windows.Forms.Label
        Me.FourthPanel = New System.Windows.Forms.Panel
        Me.EleventhButton = New System.Windows.Forms.Button
        Me.NinthLabel = New System.Windows.Forms.Label
        Me.TenthLabel = New System.Windows.Forms.Label
        Me.FifthPanel = New System.Windows.Forms.Panel
        Me.EleventhLabel = New System.Windows.Forms.Label
        Me.TwelfthLabel = New System.Windows.Forms.Label
        Me.LogoPictureBox = New System.Windows.Forms.PictureBox
        Me.FirstPanel.SuspendLayout()
        Me.SecondPanel.SuspendLayout()
        Me.FourthPanel.SuspendLayout()
        Me.FifthPanel.SuspendLayout()
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FirstButton
        '
        Me.FirstButton.Location = New System.Drawing.Point(18, 81)
        Me.FirstButton.Name = "FirstButton"
        Me.FirstButton.Size = New System.Drawing.Size(173, 23)
        Me.FirstButton.TabIndex = 0
        Me.FirstButton.Text = "Conjugate"
        Me.FirstButton.UseVisualStyleBackColor = True
        '
        'SecondButton
        '
        Me.SecondButton.Location = New System.Drawing.Point(18, 128)
        Me.SecondButton.Name = "SecondButton"
        Me.SecondButton.Size = New System.Drawing.Size(173, 23)
        Me.SecondButton.TabIndex = 1
        Me.SecondButton.Text = "Clear"
        Me.SecondButton.UseVisualStyleBackColor = True
        '
        'ThirdButton
        '
        Me.ThirdButton.Location = New System.Drawing.Point(18, 169)
        Me.ThirdButton.Name = "ThirdButton"
        Me.ThirdButton.Size = New System.Drawing.Size(173, 23)
        Me.ThirdButton.TabIndex = 2
        Me.ThirdButton.Text = "Conjugate Followup ->"
        Me.ThirdButton.UseVisualStyleBackColor = True
        '
        'FourthButton
        '
        Me.FourthButton.Location = New System.Drawing.Point(18, 260)
        Me.FourthButton.Name = "FourthButton"
        Me.FourthButton.Size = New System.Drawing.Size(173, 23)
        Me.FourthButton.TabIndex = 4
        Me.FourthButton.Text = "Other Tenses ->"
        Me.FourthButton.UseVisualStyleBackColor = True
        '
        'FifthButton
        '
        Me.FifthButton.Location = New System.Drawing.Point(676, 131)
        Me.FifthButton.Name = "FifthButton"
        Me.FifthButton.Size = New System.Drawing.Size(138, 23)
        Me.FifthButton.TabIndex = 6
        Me.FifthButton.TabStop = False
        Me.FifthButton.Text = "Quit"
        Me.FifthButton.UseVisualStyleBackColor = True
        '
        'SixthButton
        '
        Me.SixthButton.Location = New System.Drawing.Point(676, 179)
        Me.SixthButton.Name = "SixthButton"
        Me.SixthButton.Size = New System.Drawing.Size(138, 23)
        Me.SixthButton.TabIndex = 7
        Me.SixthButton.TabStop = False
        Me.SixthButton.Text = "Instructions"
        Me.SixthButton.UseVisualStyleBackColor = True
        '
        'SeventhButton
        '
        Me.SeventhButton.Location = New System.Drawing.Point(63, 256)
        Me.SeventhButton.Name = "SeventhButton"
        Me.SeventhButton.Size = New System.Drawing.Size(110, 23)
        Me.SeventhButton.TabIndex = 4
        Me.SeventhButton.Text = "Challenge Mode"
        Me.SeventhButton.UseVisualStyleBackColor = True
        '
        'FirstTextBox
        '
        Me.FirstTextBox.Location = New System.Drawing.Point(63, 47)
        Me.FirstTextBox.Name = "FirstTextBox"
        Me.FirstTextBox.Size = New System.Drawing.Size(110, 20)
        Me.FirstTextBox.TabIndex = 0
        '
        'SecondTextBox
        '
        Me.SecondTextBox.Location = New System.Drawing.Point(63, 99)
        Me.SecondTextBox.Name = "SecondTextBox"
        Me.SecondTextBox.Size = New System.Drawing.Size(110, 20)
        Me.SecondTextBox.TabIndex = 1
        '
        'ThirdTextBox
        '
        Me.ThirdTextBox.Location = New System.Drawing.Point(63, 138)
        Me.ThirdTextBox.Name = "ThirdTextBox"
        Me.ThirdTextBox.Size = New System.Drawing.Size(110, 20)
        Me.ThirdTextBox.TabIndex = 2
        '
        'FourthTextBox
        '
        Me.FourthTextBox.Location = New System.Drawing.Point(63, 194)
        Me.FourthTextBox.Name = "FourthTextBox"
        Me.FourthTextBox.Size = New System.Drawing.Size(110, 20)
        Me.FourthTextBox.TabIndex = 3
        '
        'SecondLabel
        '
        Me.SecondLabel.AutoSize = True
        Me.SecondLabel.Location = New System.Drawing.Point(44, 5)
        Me.SecondLabel.Name = "SecondLabel"
        Me.SecondLabel.Size = New System.Drawing.Size(145, 13)
        Me.SecondLabel.TabIndex = 12
        Me.SecondLabel.Text = "Infinitive (Can be Follow Up)"
        '
        'ThirdLabel
        '
        Me.ThirdLabel.AutoSize = True
        Me.ThirdLabel.Location = New System.Drawing.Point(44, 50)
        Me.ThirdLabel.Name = "ThirdLabel"
        Me.ThirdLabel.Size = New System.Drawing.Size(13, 13)
        Me.ThirdLabel.TabIndex = 13
        Me.ThirdLabel.Text = "1"
        '
        'FourthLabel
        '
        Me.FourthLabel.AutoSize = True
        Me.FourthLabel.Location = New System.Drawing.Point(44, 102)
        Me.FourthLabel.Name = "FourthLabel"
        Me.FourthLabel.Size = New System.Drawing.Size(13, 13)
        Me.FourthLabel.TabIndex = 14
        Me.FourthLabel.Text = "2"
        '
        'FifthLabel
        '
        Me.FifthLabel.AutoSize = True
        Me.FifthLabel.Location = New System.Drawing.Point(44, 141)
        Me.FifthLabel.Name = "FifthLabel"
        Me.FifthLabel.Size = New System.Drawing.Size(13, 13)
        Me.FifthLabel.TabIndex = 15
        Me.FifthLabel.Text = "3"
        '
        'SixthLabel
        '
        Me.SixthLabel.AutoSize = True
        Me.SixthLabel.Location = New System.Drawing.Point(44, 197)
        Me.SixthLabel.Name = "SixthLabel"
        Me.SixthLabel.Size = New System.Drawing.Size(13, 13)
        Me.SixthLabel.TabIndex = 16
        Me.SixthLabel.Text = "I"
        '
        'DetailLabelOne
        '
        Me.DetailLabelOne.AutoSize = True
        Me.DetailLabelOne.Location = New System.Drawing.Point(60, 161)
        Me.DetailLabelOne.Name = "DetailLabelOne"
        Me.DetailLabelOne.Size = New System.Drawing.Size(97, 13)
        Me.DetailLabelOne.TabIndex = 26
        Me.DetailLabelOne.Text = "1st Person Plural"
        '
        'DetailLabelTwo
        '
        Me.DetailLabelTwo.AutoSize = True
        Me.DetailLabelTwo.Location = New System.Drawing.Point(60, 217)
        Me.DetailLabelTwo.Name = "DetailLabelTwo"
        Me.DetailLabelTwo.Size = New System.Drawing.Size(125, 13)
        Me.DetailLabelTwo.TabIndex = 24
        Me.DetailLabelTwo.Text = "3rd Person Singular / "
        '
        'DetailLabelThree
        '
        Me.DetailLabelThree.AutoSize = True
        Me.DetailLabelThree.Location = New System.Drawing.Point(60, 177)
        Me.DetailLabelThree.Name = "DetailLabelThree"
        Me.DetailLabelThree.Size = New System.Drawing.Size(123, 13)
        Me.DetailLabelThree.TabIndex = 27
        Me.DetailLabelThree.Text = "2nd Person Plural Civil"
        '
        'DetailLabelFour
        '
        Me.DetailLabelFour.AutoSize = True
        Me.DetailLabelFour.Location = New System.Drawing.Point(60, 122)
        Me.DetailLabelFour.Name = "DetailLabelFour"
        Me.DetailLabelFour.Size = New System.Drawing.Size(118, 13)
        Me.DetailLabelFour.TabIndex = 23
        Me.DetailLabelFour.Text = "2nd Person Plural Pole"
        '
        'DetailLabelFive
        '
        Me.DetailLabelFive.AutoSize = True
        Me.DetailLabelFive.Location = New System.Drawing.Point(60, 83)
        Me.DetailLabelFive.Name = "DetailLabelFive"
        Me.DetailLabelFive.Size = New System.Drawing.Size(125, 13)
        Me.DetailLabelFive.TabIndex = 25
        Me.DetailLabelFive.Text = "2nd Person Singular Pole"
        '
        'DetailLabelSix
        '
        Me.DetailLabelSix.AutoSize = True
        Me.DetailLabelSix.Location = New System.Drawing.Point(60, 70)
        Me.DetailLabelSix.Name = "DetailLabelSix"
        Me.DetailLabelSix.Size = New System.Drawing.Size(97, 13)
        Me.DetailLabelSix.TabIndex = 22
        Me.DetailLabelSix.Text = "1st Person Plural"
        '
        'DetailLabelSeven
        '
        Me.DetailLabelSeven.AutoSize = True
        Me.DetailLabelSeven.Location = New System.Drawing.Point(60, 230)
        Me.DetailLabelSeven.Name = "DetailLabelSeven"
        Me.DetailLabelSeven.Size = New System.Drawing.Size(116, 13)
        Me.DetailLabelSeven.TabIndex = 21
        Me.DetailLabelSeven.Text = "Imperative Singular / "
        '
        'EighthButton
        '
        Me.EighthButton.Location = New System.Drawing.Point(18, 212)
        Me.EighthButton.Name = "EighthButton"
        Me.EighthButton.Size = New System.Drawing.Size(173, 23)
        Me.EighthButton.TabIndex = 3
        Me.EighthButton.Text = "Challenge Mode ->"
        Me.EighthButton.UseVisualStyleBackColor = True
        '
        'FirstLabel
        '
        Me.FirstLabel.AutoSize = True
        Me.FirstLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstLabel.Location = New System.Drawing.Point(34, 21)
        Me.FirstLabel.Name = "FirstLabel"
        Me.FirstLabel.Size = New System.Drawing.Size(114, 20)
        Me.FirstLabel.TabIndex = 29
        Me.FirstLabel.Text = "Conjugate"
        '
        'FirstLinkLabel
        '
        Me.FirstLinkLabel.AutoSize = True
        Me.FirstLinkLabel.Location = New System.Drawing.Point(395, 330)
        Me.FirstLinkLabel.Name = "FirstLinkLabel"
        Me.FirstLinkLabel.Size = New System.Drawing.Size(406, 13)
        Me.FirstLinkLabel.TabIndex = 30
        Me.FirstLinkLabel.TabStop = True
        Me.FirstLinkLabel.Text = "Latin Conjugator is made by Casey J. Penman for the use of studying Latin Ver" & _
            "bs."
        '
        'NinthButton
        '
        Me.NinthButton.Location = New System.Drawing.Point(676, 223)
        Me.NinthButton.Name = "NinthButton"
        Me.NinthButton.Size = New System.Drawing.Size(138, 23)
        Me.NinthButton.TabIndex = 8
        Me.NinthButton.TabStop = False
        Me.NinthButton.Text = "Credits"
        Me.NinthButton.UseVisualStyleBackColor = True
        '
        'SecondLinkLabel
        '
        Me.SecondLinkLabel.AutoSize = True
        Me.SecondLinkLabel.Location = New System.Drawing.Point(6, 330)
        Me.SecondLinkLabel.Name = "SecondLinkLabel"
        Me.SecondLinkLabel.Size = New System.Drawing.Size(383, 13)
        Me.SecondLinkLabel.TabIndex = 34
        Me.SecondLinkLabel.TabStop = True
        Me.SecondLinkLabel.Text = "Casey J. Penman is not involoved with ""The Latin Dude"", for the information." & _
            " But he did find his site useful."
        '
        'TenthButton
        '
        Me.TenthButton.Location = New System.Drawing.Point(24, 67)
        Me.TenthButton.Name = "TenthButton"
        Me.TenthButton.Size = New System.Drawing.Size(153, 23)
        Me.TenthButton.TabIndex = 0
        Me.TenthButton.Text = "Go to other Conjugation"
        Me.TenthButton.UseVisualStyleBackColor = True
        '
        'FirstPanel
        '
        Me.FirstPanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FirstPanel.Controls.Add(Me.TwelfthButton)
        Me.FirstPanel.Controls.Add(Me.FirstLabel)
        Me.FirstPanel.Location = New System.Drawing.Point(12, 12)
        Me.FirstPanel.Name = "FirstPanel"
        Me.FirstPanel.Size = New System.Drawing.Size(184, 315)
        Me.FirstPanel.TabIndex = 36
        '
        'TwelfthButton
        '
        Me.TwelfthButton.Location = New System.Drawing.Point(4, 285)
        Me.TwelfthButton.Name = "TwelfthButton"
        Me.TwelfthButton.Size = New System.Drawing.Size(173, 23)
        Me.TwelfthButton.TabIndex = 30
        Me.TwelfthButton.Text = "Show Me Credits"
        Me.TwelfthButton.UseVisualStyleBackColor = True
        '
        'SecondPanel
        '
        Me.SecondPanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SecondPanel.Controls.Add(Me.SeventhLabel)
        Me.SecondPanel.Controls.Add(Me.ThirdLabel)
        Me.SecondPanel.Controls.Add(Me.FourthLabel)
        Me.SecondPanel.Controls.Add(Me.FifthLabel)
        Me.SecondPanel.Controls.Add(Me.SixthLabel)
        Me.SecondPanel.Controls.Add(Me.SeventhButton)
        Me.SecondPanel.Controls.Add(Me.DetailLabelFive)
        Me.SecondPanel.Controls.Add(Me.DetailLabelFour)
        Me.SecondPanel.Controls.Add(Me.DetailLabelSix)
        Me.SecondPanel.Controls.Add(Me.DetailLabelThree)
        Me.SecondPanel.Controls.Add(Me.DetailLabelOne)
        Me.SecondPanel.Controls.Add(Me.SecondLabel)
        Me.SecondPanel.Controls.Add(Me.DetailLabelTwo)
        Me.SecondPanel.Controls.Add(Me.FirstTextBox)
        Me.SecondPanel.Controls.Add(Me.SecondTextBox)
        Me.SecondPanel.Controls.Add(Me.ThirdTextBox)
        Me.SecondPanel.Controls.Add(Me.FourthTextBox)
        Me.SecondPanel.Controls.Add(Me.DetailLabelSeven)
        Me.SecondPanel.Location = New System.Drawing.Point(202, 12)
        Me.SecondPanel.Name = "SecondPanel"
        Me.SecondPanel.Size = New System.Drawing.Size(239, 286)
        Me.SecondPanel.TabIndex = 37
        '
        'SeventhLabel
        '
        Me.SeventhLabel.AutoSize = True
        Me.SeventhLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeventhLabel.Location = New System.Drawing.Point(13, 21)
        Me.SeventhLabel.Name = "SeventhLabel"
        Me.SeventhLabel.Size = New System.Drawing.Size(204, 20)
        Me.SeventhLabel.TabIndex = 38
        Me.SeventhLabel.Text = "Challenge Mode"
        '
        'ThirdPanel
        '
        Me.ThirdPanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ThirdPanel.Location = New System.Drawing.Point(666, 12)
        Me.ThirdPanel.Name = "ThirdPanel"
        Me.ThirdPanel.Size = New System.Drawing.Size(157, 286)
        Me.ThirdPanel.TabIndex = 5
        '
        'ThirteenthLabel
        '
        Me.ThirteenthLabel.AutoSize = True
        Me.ThirteenthLabel.Location = New System.Drawing.Point(202, 309)
        Me.ThirteenthLabel.Name = "ThirteenthLabel"
        Me.ThirteenthLabel.Size = New System.Drawing.Size(494, 13)
        Me.ThirteenthLabel.TabIndex = 39
        Me.ThirteenthLabel.Text = ""
        '
        'FourthPanel
        '
        Me.FourthPanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FourthPanel.Controls.Add(Me.EleventhButton)
        Me.FourthPanel.Controls.Add(Me.NinthLabel)
        Me.FourthPanel.Controls.Add(Me.TenthLabel)
        Me.FourthPanel.Location = New System.Drawing.Point(456, 12)
        Me.FourthPanel.Name = "FourthPanel"
        Me.FourthPanel.Size = New System.Drawing.Size(204, 137)
        Me.FourthPanel.TabIndex = 39
        '
        'EleventhButton
        '
        Me.EleventhButton.Location = New System.Drawing.Point(24, 67)
        Me.EleventhButton.Name = "EleventhButton"
        Me.EleventhButton.Size = New System.Drawing.Size(153, 23)
        Me.EleventhButton.TabIndex = 0
        Me.EleventhButton.Text = "Quit Quitzy?"
        Me.EleventhButton.UseVisualStyleBackColor = True
        '
        'NinthLabel
        '
        Me.NinthLabel.AutoSize = True
        Me.NinthLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NinthLabel.Location = New System.Drawing.Point(20, 21)
        Me.NinthLabel.Name = "NinthLabel"
        Me.NinthLabel.Size = New System.Drawing.Size(158, 20)
        Me.NinthLabel.TabIndex = 40
        Me.NinthLabel.Text = "Follow Up Error"
        '
        'TenthLabel
        '
        Me.TenthLabel.AutoSize = True
        Me.TenthLabel.Location = New System.Drawing.Point(21, 5)
        Me.TenthLabel.Name = "TenthLabel"
        Me.TenthLabel.Size = New System.Drawing.Size(145, 13)
        Me.TenthLabel.TabIndex = 39
        Me.TenthLabel.Text = "Latin Conjugator has gone"
        '
        'FifthPanel
        '
        Me.FifthPanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FifthPanel.Controls.Add(Me.TenthButton)
        Me.FifthPanel.Controls.Add(Me.EleventhLabel)
        Me.FifthPanel.Controls.Add(Me.TwelfthLabel)
        Me.FifthPanel.Location = New System.Drawing.Point(456, 156)
        Me.FifthPanel.Name = "FifthPanel"
        Me.FifthPanel.Size = New System.Drawing.Size(204, 142)
        Me.FifthPanel.TabIndex = 40
        '
        'EleventhLabel
        '
        Me.EleventhLabel.AutoSize = True
        Me.EleventhLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EleventhLabel.Location = New System.Drawing.Point(51, 21)
        Me.EleventhLabel.Name = "EleventhLabel"
        Me.EleventhLabel.Size = New System.Drawing.Size(88, 20)
        Me.EleventhLabel.TabIndex = 40
        Me.EleventhLabel.Text = "Credits"
        '
        'TwelfthLabel
        '
        Me.TwelfthLabel.AutoSize = True
        Me.TwelfthLabel.Location = New System.Drawing.Point(21, 5)
        Me.TwelfthLabel.Name = "TwelfthLabel"
        Me.TwelfthLabel.Size = New System.Drawing.Size(156, 13)
        Me.TwelfthLabel.TabIndex = 39
        Me.TwelfthLabel.Text = "Things you should know about"
        '
        'LogoPictureBox
        '
        Me.LogoPictureBox.Image = Global.WindowsApplication1.My.Resources.Resources.WindowsApplication1
        Me.LogoPictureBox.Location = New System.Drawing.Point(676, 19)
        Me.LogoPictureBox.Name = "LogoPictureBox"
        Me.LogoPictureBox.Size = New System.Drawing.Size(138, 106)
        Me.LogoPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LogoPictureBox.TabIndex = 32
        Me.LogoPictureBox.TabStop = False
        '
        'Form5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(837, 345)
        Me.Controls.Add(Me.ThirteenthLabel)
        Me.Controls.Add(Me.FifthPanel)
        Me.Controls.Add(Me.SecondLinkLabel)
        Me.Controls.Add(Me.NinthButton)
        Me.Controls.Add(Me.LogoPictureBox)
        Me.Controls.Add(Me.FirstLinkLabel)
        Me.Controls.Add(Me.EighthButton)
        Me.Controls.Add(Me.SixthButton)
        Me.Controls.Add(Me.FifthButton)
        Me.Controls.Add(Me.FourthButton)
        Me.Controls.Add(Me.ThirdButton)
        Me.Controls.Add(Me.SecondButton)
        Me.Controls.Add(Me.FirstButton)
        Me.Controls.Add(Me.FirstPanel)
        Me.Controls.Add(Me.SecondPanel)
        Me.Controls.Add(Me.ThirdPanel)
        Me.Controls.Add(Me.FourthPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "Form5"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Latin Conjugator - Verbs"
        Me.FirstPanel.ResumeLayout(False)
        Me.FirstPanel.PerformLayout()
        Me.SecondPanel.ResumeLayout(False)
        Me.SecondPanel.PerformLayout()
        Me.FourthPanel.ResumeLayout(False)
        Me.FourthPanel.PerformLayout()
        Me.FifthPanel.ResumeLayout(False)
        Me.FifthPanel.PerformLayout()
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FirstButton As System.Windows.Forms.Button
    Friend WithEvents SecondButton As System.Windows.Forms.Button
    Friend WithEvents ThirdButton As System.Windows.Forms.Button
    Friend WithEvents FourthButton As System.Windows.Forms.Button
    Friend WithEvents FifthButton As System.Windows.Forms.Button
    Friend WithEvents SixthButton As System.Windows.Forms.Button
    Friend WithEvents SeventhButton As System.Windows.Forms.Button
    Friend WithEvents FirstTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SecondTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ThirdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FourthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SecondLabel As System.Windows.Forms.Label
    Friend WithEvents ThirdLabel As System.Windows.Forms.Label
    Friend WithEvents FourthLabel As System.Windows.Forms.Label
    Friend WithEvents FifthLabel As System.Windows.Forms.Label
    Friend WithEvents SixthLabel As System.Windows.Forms.Label
    Friend WithEvents DetailLabelOne As System.Windows.Forms.Label
    Friend WithEvents DetailLabelTwo As System.Windows.Forms.Label
    Friend WithEvents DetailLabelThree As System.Windows.Forms.Label
    Friend WithEvents DetailLabelFour As System.Windows.Forms.Label
    Friend WithEvents DetailLabelFive As System.Windows.Forms.Label
    Friend WithEvents DetailLabelSix As System.Windows.Forms.Label
    Friend WithEvents DetailLabelSeven As System.Windows.Forms.Label
    Friend WithEvents EighthButton As System.Windows.Forms.Button
    Friend WithEvents FirstLabel As System.Windows.Forms.Label
    Friend WithEvents FirstLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents LogoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents NinthButton As System.Windows.Forms.Button
    Friend WithEvents SecondLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents TenthButton As System.Windows.Forms.Button
    Friend WithEvents FirstPanel As System.Windows.Forms.Panel
    Friend WithEvents SecondPanel As System.Windows.Forms.Panel
    Friend WithEvents SeventhLabel As System.Windows.Forms.Label
    Friend WithEvents ThirdPanel As System.Windows.Forms.Panel
    Friend WithEvents FourthPanel As System.Windows.Forms.Panel
    Friend WithEvents EleventhButton As System.Windows.Forms.Button
    Friend WithEvents NinthLabel As System.Windows.Forms.Label
    Friend WithEvents TenthLabel As System.Windows.Forms.Label
    Friend WithEvents FifthPanel As System.Windows.Forms.Panel
    Friend WithEvents EleventhLabel As System.Windows.Forms.Label
    Friend WithEvents TwelfthLabel As System.Windows.Forms.Label
    Friend WithEvents ThirteenthLabel As System.Windows.Forms.Label
    Friend WithEvents TwelfthButton As System.Windows.Forms.Button
End Class
