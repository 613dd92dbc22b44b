<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.EndingTypeInput = New System.Windows.Forms.TextBox
        Me.OpenMainMenuButton = New System.Windows.Forms.Button
        Me.AboutButton2 = New System.Windows.Forms.Button
        Me.HelpButton2 = New System.Windows.Forms.Button
        Me.AnswerElevenButton2 = New System.Windows.Forms.Button
        Me.AnswerTenButton2 = New System.Windows.Forms.Button
        Me.AnswerNineButton2 = New System.Windows.Forms.Button
        Me.AnswerEightButton2 = New System.Windows.Forms.Button
        Me.AnswerSevenButton2 = New System.Windows.Forms.Button
        Me.AnswerSixButton2 = New System.Windows.Forms.Button
        Me.AnswerFiveButton2 = New System.Windows.Forms.Button
        Me.AnswerFourButton2 = New System.Windows.Forms.Button
        Me.AnswerThreeButton2 = New System.Windows.Forms.Button
        Me.AnswerTwoButton2 = New System.Windows.Forms.Button
        Me.AnswerOneButton2 = New System.Windows.Forms.Button
        Me.AnswerZeroButton2 = New System.Windows.Forms.Button
        Me.FirstCaptionLabel = New System.Windows.Forms.Label
        Me.SecondCaptionLabel = New System.Windows.Forms.Label
        Me.ThirdCaptionLabel = New System.Windows.Forms.Label
        Me.FourthCaptionLabel = New System.Windows.Forms.Label
        Me.FifthCaptionLabel = New System.Windows.Forms.Label
        Me.SixthCaptionLabel = New System.Windows.Forms.Label
        Me.SeventhCaptionLabel = New System.Windows.Forms.Label
        Me.EighthCaptionLabel = New System.Windows.Forms.Label
        Me.NominalInput = New System.Windows.Forms.TextBox
        Me.SingularEndingInput = New System.Windows.Forms.TextBox
        Me.InputPanel = New System.Windows.Forms.Panel
        Me.PanelHintLabel = New System.Windows.Forms.Label
        Me.EndingTypeLabel = New System.Windows.Forms.Label
        Me.PanelDetailLabel = New System.Windows.Forms.Label
        Me.SerialLabel = New System.Windows.Forms.Label
        Me.NoteLabel = New System.Windows.Forms.Label
        Me.LogoPictureBox = New System.Windows.Forms.PictureBox
        Me.ContactLinkLabel = New System.Windows.Forms.LinkLabel
        Me.SupportLinkLabel = New System.Windows.Forms.LinkLabel
        Me.ResultPanel = New System.Windows.Forms.Panel
        Me.InputPanel.SuspendLayout()
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'EndingTypeInput
        '
        Me.EndingTypeInput.Location = New System.Drawing.Point(116, 144)
        Me.EndingTypeInput.Name = "EndingTypeInput"
        Me.EndingTypeInput.Size = New System.Drawing.Size(100, 20)
        Me.EndingTypeInput.TabIndex = 59
        '
        'OpenMainMenuButton
        '
        Me.OpenMainMenuButton.Location = New System.Drawing.Point(20, 248)
        Me.OpenMainMenuButton.Name = "OpenMainMenuButton"
        Me.OpenMainMenuButton.Size = New System.Drawing.Size(129, 23)
        Me.OpenMainMenuButton.TabIndex = 58
        Me.OpenMainMenuButton.Text = "Exit"
        Me.OpenMainMenuButton.UseVisualStyleBackColor = True
        '
        'AboutButton2
        '
        Me.AboutButton2.Location = New System.Drawing.Point(20, 219)
        Me.AboutButton2.Name = "AboutButton2"
        Me.AboutButton2.Size = New System.Drawing.Size(129, 23)
        Me.AboutButton2.TabIndex = 57
        Me.AboutButton2.Text = "About"
        Me.AboutButton2.UseVisualStyleBackColor = True
        '
        'HelpButton2
        '
        Me.HelpButton2.Location = New System.Drawing.Point(20, 190)
        Me.HelpButton2.Name = "HelpButton2"
        Me.HelpButton2.Size = New System.Drawing.Size(129, 23)
        Me.HelpButton2.TabIndex = 56
        Me.HelpButton2.Text = "Help"
        Me.HelpButton2.UseVisualStyleBackColor = True
        '
        'AnswerElevenButton2
        '
        Me.AnswerElevenButton2.Location = New System.Drawing.Point(504, 229)
        Me.AnswerElevenButton2.Name = "AnswerElevenButton2"
        Me.AnswerElevenButton2.Size = New System.Drawing.Size(75, 13)
        Me.AnswerElevenButton2.TabIndex = 54
        Me.AnswerElevenButton2.UseVisualStyleBackColor = True
        '
        'AnswerTenButton2
        '
        Me.AnswerTenButton2.Location = New System.Drawing.Point(504, 190)
        Me.AnswerTenButton2.Name = "AnswerTenButton2"
        Me.AnswerTenButton2.Size = New System.Drawing.Size(75, 13)
        Me.AnswerTenButton2.TabIndex = 53
        Me.AnswerTenButton2.UseVisualStyleBackColor = True
        '
        'AnswerNineButton2
        '
        Me.AnswerNineButton2.Location = New System.Drawing.Point(504, 155)
        Me.AnswerNineButton2.Name = "AnswerNineButton2"
        Me.AnswerNineButton2.Size = New System.Drawing.Size(75, 13)
        Me.AnswerNineButton2.TabIndex = 52
        Me.AnswerNineButton2.UseVisualStyleBackColor = True
        '
        'AnswerEightButton2
        '
        Me.AnswerEightButton2.Location = New System.Drawing.Point(504, 117)
        Me.AnswerEightButton2.Name = "AnswerEightButton2"
        Me.AnswerEightButton2.Size = New System.Drawing.Size(75, 13)
        Me.AnswerEightButton2.TabIndex = 51
        Me.AnswerEightButton2.UseVisualStyleBackColor = True
        '
        'AnswerSevenButton2
        '
        Me.AnswerSevenButton2.Location = New System.Drawing.Point(504, 84)
        Me.AnswerSevenButton2.Name = "AnswerSevenButton2"
        Me.AnswerSevenButton2.Size = New System.Drawing.Size(75, 13)
        Me.AnswerSevenButton2.TabIndex = 50
        Me.AnswerSevenButton2.UseVisualStyleBackColor = True
        '
        'AnswerSixButton2
        '
        Me.AnswerSixButton2.Location = New System.Drawing.Point(504, 36)
        Me.AnswerSixButton2.Name = "AnswerSixButton2"
        Me.AnswerSixButton2.Size = New System.Drawing.Size(75, 13)
        Me.AnswerSixButton2.TabIndex = 49
        Me.AnswerSixButton2.UseVisualStyleBackColor = True
        '
        'AnswerFiveButton2
        '
        Me.AnswerFiveButton2.Location = New System.Drawing.Point(319, 229)
        Me.AnswerFiveButton2.Name = "AnswerFiveButton2"
        Me.AnswerFiveButton2.Size = New System.Drawing.Size(75, 13)
        Me.AnswerFiveButton2.TabIndex = 48
        Me.AnswerFiveButton2.UseVisualStyleBackColor = True
        '
        'AnswerFourButton2
        '
        Me.AnswerFourButton2.Location = New System.Drawing.Point(319, 190)
        Me.AnswerFourButton2.Name = "AnswerFourButton2"
        Me.AnswerFourButton2.Size = New System.Drawing.Size(75, 13)
        Me.AnswerFourButton2.TabIndex = 47
        Me.AnswerFourButton2.UseVisualStyleBackColor = True
        '
        'AnswerThreeButton2
        '
        Me.AnswerThreeButton2.Location = New System.Drawing.Point(319, 155)
        Me.AnswerThreeButton2.Name = "AnswerThreeButton2"
        Me.AnswerThreeButton2.Size = New System.Drawing.Size(75, 13)
        Me.AnswerThreeButton2.TabIndex = 46
        Me.AnswerThreeButton2.UseVisualStyleBackColor = True
        '
        'AnswerTwoButton2
        '
        Me.AnswerTwoButton2.Location = New System.Drawing.Point(319, 117)
        Me.AnswerTwoButton2.Name = "AnswerTwoButton2"
        Me.AnswerTwoButton2.Size = New System.Drawing.Size(75, 13)
        Me.AnswerTwoButton2.TabIndex = 45
        Me.AnswerTwoButton2.UseVisualStyleBackColor = True
        '
        'AnswerOneButton2
        '
        Me.AnswerOneButton2.Location = New System.Drawing.Point(319, 84)
        Me.AnswerOneButton2.Name = "AnswerOneButton2"
        Me.AnswerOneButton2.Size = New System.Drawing.Size(75, 13)
        Me.AnswerOneButton2.TabIndex = 44
        Me.AnswerOneButton2.UseVisualStyleBackColor = True
        '
        'AnswerZeroButton2
        '
        Me.AnswerZeroButton2.Location = New System.Drawing.Point(319, 36)
        Me.AnswerZeroButton2.Name = "AnswerZeroButton2"
        Me.AnswerZeroButton2.Size = New System.Drawing.Size(75, 13)
        Me.AnswerZeroButton2.TabIndex = 43
        Me.AnswerZeroButton2.UseVisualStyleBackColor = True
        '
        'FirstCaptionLabel
        '
        Me.FirstCaptionLabel.AutoSize = True
        Me.FirstCaptionLabel.Location = New System.Drawing.Point(231, 229)
        Me.FirstCaptionLabel.Name = "FirstCaptionLabel"
        Me.FirstCaptionLabel.Size = New System.Drawing.Size(45, 13)
        Me.FirstCaptionLabel.TabIndex = 42
        Me.FirstCaptionLabel.Text = "dative -"
        '
        'SecondCaptionLabel
        '
        Me.SecondCaptionLabel.AutoSize = True
        Me.SecondCaptionLabel.Location = New System.Drawing.Point(230, 190)
        Me.SecondCaptionLabel.Name = "SecondCaptionLabel"
        Me.SecondCaptionLabel.Size = New System.Drawing.Size(49, 13)
        Me.SecondCaptionLabel.TabIndex = 41
        Me.SecondCaptionLabel.Text = "dat:abl -"
        '
        'ThirdCaptionLabel
        '
        Me.ThirdCaptionLabel.AutoSize = True
        Me.ThirdCaptionLabel.Location = New System.Drawing.Point(230, 155)
        Me.ThirdCaptionLabel.Name = "ThirdCaptionLabel"
        Me.ThirdCaptionLabel.Size = New System.Drawing.Size(60, 13)
        Me.ThirdCaptionLabel.TabIndex = 40
        Me.ThirdCaptionLabel.Text = "accusative -"
        '
        'FourthCaptionLabel
        '
        Me.FourthCaptionLabel.AutoSize = True
        Me.FourthCaptionLabel.Location = New System.Drawing.Point(230, 117)
        Me.FourthCaptionLabel.Name = "FourthCaptionLabel"
        Me.FourthCaptionLabel.Size = New System.Drawing.Size(38, 13)
        Me.FourthCaptionLabel.TabIndex = 39
        Me.FourthCaptionLabel.Text = "norm -"
        '
        'FifthCaptionLabel
        '
        Me.FifthCaptionLabel.AutoSize = True
        Me.FifthCaptionLabel.Location = New System.Drawing.Point(230, 84)
        Me.FifthCaptionLabel.Name = "FifthCaptionLabel"
        Me.FifthCaptionLabel.Size = New System.Drawing.Size(46, 13)
        Me.FifthCaptionLabel.TabIndex = 38
        Me.FifthCaptionLabel.Text = "acc:erg -"
        '
        'SixthCaptionLabel
        '
        Me.SixthCaptionLabel.AutoSize = True
        Me.SixthCaptionLabel.Location = New System.Drawing.Point(230, 36)
        Me.SixthCaptionLabel.Name = "SixthCaptionLabel"
        Me.SixthCaptionLabel.Size = New System.Drawing.Size(60, 13)
        Me.SixthCaptionLabel.TabIndex = 37
        Me.SixthCaptionLabel.Text = "ablative -"
        '
        'SeventhCaptionLabel
        '
        Me.SeventhCaptionLabel.AutoSize = True
        Me.SeventhCaptionLabel.Location = New System.Drawing.Point(523, 9)
        Me.SeventhCaptionLabel.Name = "SeventhCaptionLabel"
        Me.SeventhCaptionLabel.Size = New System.Drawing.Size(33, 13)
        Me.SeventhCaptionLabel.TabIndex = 36
        Me.SeventhCaptionLabel.Text = "Form"
        '
        'EighthCaptionLabel
        '
        Me.EighthCaptionLabel.AutoSize = True
        Me.EighthCaptionLabel.Location = New System.Drawing.Point(334, 9)
        Me.EighthCaptionLabel.Name = "EighthCaptionLabel"
        Me.EighthCaptionLabel.Size = New System.Drawing.Size(45, 13)
        Me.EighthCaptionLabel.TabIndex = 35
        Me.EighthCaptionLabel.Text = "Nominal"
        '
        'NominalInput
        '
        Me.NominalInput.Location = New System.Drawing.Point(116, 120)
        Me.NominalInput.Name = "NominalInput"
        Me.NominalInput.Size = New System.Drawing.Size(100, 20)
        Me.NominalInput.TabIndex = 34
        '
        'SingularEndingInput
        '
        Me.SingularEndingInput.Location = New System.Drawing.Point(116, 94)
        Me.SingularEndingInput.Name = "SingularEndingInput"
        Me.SingularEndingInput.Size = New System.Drawing.Size(100, 20)
        Me.SingularEndingInput.TabIndex = 33
        '
        'InputPanel
        '
        Me.InputPanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InputPanel.Controls.Add(Me.PanelHintLabel)
        Me.InputPanel.Controls.Add(Me.EndingTypeLabel)
        Me.InputPanel.Controls.Add(Me.PanelDetailLabel)
        Me.InputPanel.Controls.Add(Me.SerialLabel)
        Me.InputPanel.Controls.Add(Me.NoteLabel)
        Me.InputPanel.Location = New System.Drawing.Point(12, 65)
        Me.InputPanel.Name = "InputPanel"
        Me.InputPanel.Size = New System.Drawing.Size(212, 122)
        Me.InputPanel.TabIndex = 60
        '
        'PanelHintLabel
        '
        Me.PanelHintLabel.AutoSize = True
        Me.PanelHintLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelHintLabel.Location = New System.Drawing.Point(44, 100)
        Me.PanelHintLabel.Name = "PanelHintLabel"
        Me.PanelHintLabel.Size = New System.Drawing.Size(102, 13)
        Me.PanelHintLabel.TabIndex = 64
        Me.PanelHintLabel.Text = "Enter the Nominal"
        '
        'EndingTypeLabel
        '
        Me.EndingTypeLabel.AutoSize = True
        Me.EndingTypeLabel.Location = New System.Drawing.Point(3, 80)
        Me.EndingTypeLabel.Name = "EndingTypeLabel"
        Me.EndingTypeLabel.Size = New System.Drawing.Size(90, 13)
        Me.EndingTypeLabel.TabIndex = 31
        Me.EndingTypeLabel.Text = "*Type of Ending"
        '
        'PanelDetailLabel
        '
        Me.PanelDetailLabel.AutoSize = True
        Me.PanelDetailLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelDetailLabel.Location = New System.Drawing.Point(3, 11)
        Me.PanelDetailLabel.Name = "PanelDetailLabel"
        Me.PanelDetailLabel.Size = New System.Drawing.Size(192, 13)
        Me.PanelDetailLabel.TabIndex = 63
        Me.PanelDetailLabel.Text = "*Enter the Nominal Singular Ending"
        '
        'SerialLabel
        '
        Me.SerialLabel.AutoSize = True
        Me.SerialLabel.Location = New System.Drawing.Point(3, 30)
        Me.SerialLabel.Name = "SerialLabel"
        Me.SerialLabel.Size = New System.Drawing.Size(101, 13)
        Me.SerialLabel.TabIndex = 2
        Me.SerialLabel.Text = ""
        '
        'NoteLabel
        '
        Me.NoteLabel.AutoSize = True
        Me.NoteLabel.Location = New System.Drawing.Point(3, 56)
        Me.NoteLabel.Name = "NoteLabel"
        Me.NoteLabel.Size = New System.Drawing.Size(87, 13)
        Me.NoteLabel.TabIndex = 3
        Me.NoteLabel.Text = ""
        '
        'LogoPictureBox
        '
        Me.LogoPictureBox.Image = CType(Global.WindowsApplication1.ImageResources.Haikudo_Cut_The_Rope_Om_nom, System.Drawing.Image)
        Me.LogoPictureBox.Location = New System.Drawing.Point(64, 14)
        Me.LogoPictureBox.Name = "LogoPictureBox"
        Me.LogoPictureBox.Size = New System.Drawing.Size(85, 45)
        Me.LogoPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LogoPictureBox.TabIndex = 55
        Me.LogoPictureBox.TabStop = False
        '
        'ContactLinkLabel
        '
        Me.ContactLinkLabel.AutoSize = True
        Me.ContactLinkLabel.Location = New System.Drawing.Point(185, 268)
        Me.ContactLinkLabel.Name = "ContactLinkLabel"
        Me.ContactLinkLabel.Size = New System.Drawing.Size(383, 13)
        Me.ContactLinkLabel.TabIndex = 62
        Me.ContactLinkLabel.TabStop = True
        Me.ContactLinkLabel.Text = "Brivelia Latin Decliner Inside Source Editor Online In Wikibooks / Open Source Tex" & _
            "tbook"
        '
        'SupportLinkLabel
        '
        Me.SupportLinkLabel.AutoSize = True
        Me.SupportLinkLabel.Location = New System.Drawing.Point(185, 245)
        Me.SupportLinkLabel.Name = "SupportLinkLabel"
        Me.SupportLinkLabel.Size = New System.Drawing.Size(253, 13)
        Me.SupportLinkLabel.TabIndex = 61
        Me.SupportLinkLabel.TabStop = True
        Me.SupportLinkLabel.Text = "Click here to visit this project on Sourceforge"
        '
        'ResultPanel
        '
        Me.ResultPanel.Location = New System.Drawing.Point(230, 4)
        Me.ResultPanel.Name = "ResultPanel"
        Me.ResultPanel.Size = New System.Drawing.Size(357, 238)
        Me.ResultPanel.TabIndex = 63
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(591, 285)
        Me.Controls.Add(Me.ResultPanel)
        Me.Controls.Add(Me.ContactLinkLabel)
        Me.Controls.Add(Me.SupportLinkLabel)
        Me.Controls.Add(Me.EndingTypeInput)
        Me.Controls.Add(Me.OpenMainMenuButton)
        Me.Controls.Add(Me.AboutButton2)
        Me.Controls.Add(Me.HelpButton2)
        Me.Controls.Add(Me.LogoPictureBox)
        Me.Controls.Add(Me.AnswerElevenButton2)
        Me.Controls.Add(Me.AnswerTenButton2)
        Me.Controls.Add(Me.AnswerNineButton2)
        Me.Controls.Add(Me.AnswerEightButton2)
        Me.Controls.Add(Me.AnswerSevenButton2)
        Me.Controls.Add(Me.AnswerSixButton2)
        Me.Controls.Add(Me.AnswerFiveButton2)
        Me.Controls.Add(Me.AnswerFourButton2)
        Me.Controls.Add(Me.AnswerThreeButton2)
        Me.Controls.Add(Me.AnswerTwoButton2)
        Me.Controls.Add(Me.AnswerOneButton2)
        Me.Controls.Add(Me.AnswerZeroButton2)
        Me.Controls.Add(Me.FirstCaptionLabel)
        Me.Controls.Add(Me.SecondCaptionLabel)
        Me.Controls.Add(Me.ThirdCaptionLabel)
        Me.Controls.Add(Me.FourthCaptionLabel)
        Me.Controls.Add(Me.FifthCaptionLabel)
        Me.Controls.Add(Me.SixthCaptionLabel)
        Me.Controls.Add(Me.SeventhCaptionLabel)
        Me.Controls.Add(Me.EighthCaptionLabel)
        Me.Controls.Add(Me.NominalInput)
        Me.Controls.Add(Me.SingularEndingInput)
        Me.Controls.Add(Me.InputPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "Form2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Brivelia Latin Decliner 2.0 Civil! 3/30/2010"
        Me.InputPanel.ResumeLayout(False)
        Me.InputPanel.PerformLayout()
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents EndingTypeInput As System.Windows.Forms.TextBox
    Friend WithEvents OpenMainMenuButton As System.Windows.Forms.Button
    Friend WithEvents AboutButton2 As System.Windows.Forms.Button
    Friend WithEvents HelpButton2 As System.Windows.Forms.Button
    Friend WithEvents LogoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents AnswerElevenButton2 As System.Windows.Forms.Button
    Friend WithEvents AnswerTenButton2 As System.Windows.Forms.Button
    Friend WithEvents AnswerNineButton2 As System.Windows.Forms.Button
    Friend WithEvents AnswerEightButton2 As System.Windows.Forms.Button
    Friend WithEvents AnswerSevenButton2 As System.Windows.Forms.Button
    Friend WithEvents AnswerSixButton2 As System.Windows.Forms.Button
    Friend WithEvents AnswerFiveButton2 As System.Windows.Forms.Button
    Friend WithEvents AnswerFourButton2 As System.Windows.Forms.Button
    Friend WithEvents AnswerThreeButton2 As System.Windows.Forms.Button
    Friend WithEvents AnswerTwoButton2 As System.Windows.Forms.Button
    Friend WithEvents AnswerOneButton2 As System.Windows.Forms.Button
    Friend WithEvents AnswerZeroButton2 As System.Windows.Forms.Button
    Friend WithEvents FirstCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents SecondCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents ThirdCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents FourthCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents FifthCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents SixthCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents SeventhCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents EighthCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents NominalInput As System.Windows.Forms.TextBox
    Friend WithEvents SingularEndingInput As System.Windows.Forms.TextBox
    Friend WithEvents InputPanel As System.Windows.Forms.Panel
    Friend WithEvents EndingTypeLabel As System.Windows.Forms.Label
    Friend WithEvents SerialLabel As System.Windows.Forms.Label
    Friend WithEvents NoteLabel As System.Windows.Forms.Label
    Friend WithEvents ContactLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents SupportLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents PanelHintLabel As System.Windows.Forms.Label
    Friend WithEvents PanelDetailLabel As System.Windows.Forms.Label
    Friend WithEvents ResultPanel As System.Windows.Forms.Panel
End Class
