<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form6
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form6))
        Me.InfoButton = New System.Windows.Forms.Button()
        Me.AboutButton = New System.Windows.Forms.Button()
        Me.PageOneButton = New System.Windows.Forms.Button()
        Me.PageTwoButton = New System.Windows.Forms.Button()
        Me.PageThreeButton = New System.Windows.Forms.Button()
        Me.PageFourButton = New System.Windows.Forms.Button()
        Me.PageFiveButton = New System.Windows.Forms.Button()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.AnswerTextBox = New System.Windows.Forms.TextBox()
        Me.AnswerLabel = New System.Windows.Forms.Label()
        Me.HeadingLabel = New System.Windows.Forms.Label()
        Me.CheckButton = New System.Windows.Forms.Button()
        Me.LogoPictureBox = New System.Windows.Forms.PictureBox()
        Me.FirstLinkLabel = New System.Windows.Forms.LinkLabel()
        Me.SecondLinkLabel = New System.Windows.Forms.LinkLabel()
        Me.SubtitleLabel = New System.Windows.Forms.Label()
        Me.InputPanel = New System.Windows.Forms.Panel()
        Me.CheckPanel = New System.Windows.Forms.Panel()
        Me.HintButton = New System.Windows.Forms.Button()
        Me.HintPanel = New System.Windows.Forms.Panel()
        Me.ButtonsPanel = New System.Windows.Forms.Panel()
        Me.NotesButton = New System.Windows.Forms.Button()
        Me.NoteLabel = New System.Windows.Forms.Label()
        Me.NoteHeadingLabel = New System.Windows.Forms.Label()
        Me.FooterLabel = New System.Windows.Forms.Label()
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InputPanel.SuspendLayout()
        Me.CheckPanel.SuspendLayout()
        Me.HintPanel.SuspendLayout()
        Me.ButtonsPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'InfoButton
        '
        Me.InfoButton.Location = New System.Drawing.Point(21, 42)
        Me.InfoButton.Name = "InfoButton"
        Me.InfoButton.Size = New System.Drawing.Size(142, 23)
        Me.InfoButton.TabIndex = 87
        Me.InfoButton.Text = "man/men"
        Me.InfoButton.UseVisualStyleBackColor = True
        '
        'AboutButton
        '
        Me.AboutButton.Location = New System.Drawing.Point(21, 13)
        Me.AboutButton.Name = "AboutButton"
        Me.AboutButton.Size = New System.Drawing.Size(142, 23)
        Me.AboutButton.TabIndex = 86
        Me.AboutButton.Text = "child/children"
        Me.AboutButton.UseVisualStyleBackColor = True
        '
        'PageOneButton
        '
        Me.PageOneButton.Location = New System.Drawing.Point(11, 42)
        Me.PageOneButton.Name = "PageOneButton"
        Me.PageOneButton.Size = New System.Drawing.Size(166, 23)
        Me.PageOneButton.TabIndex = 88
        Me.PageOneButton.Text = "mountain/mountains"
        Me.PageOneButton.UseVisualStyleBackColor = True
        '
        'PageTwoButton
        '
        Me.PageTwoButton.Location = New System.Drawing.Point(11, 85)
        Me.PageTwoButton.Name = "PageTwoButton"
        Me.PageTwoButton.Size = New System.Drawing.Size(166, 23)
        Me.PageTwoButton.TabIndex = 89
        Me.PageTwoButton.Text = "shoelace/shoelaces"
        Me.PageTwoButton.UseVisualStyleBackColor = True
        '
        'PageThreeButton
        '
        Me.PageThreeButton.Location = New System.Drawing.Point(11, 129)
        Me.PageThreeButton.Name = "PageThreeButton"
        Me.PageThreeButton.Size = New System.Drawing.Size(166, 23)
        Me.PageThreeButton.TabIndex = 90
        Me.PageThreeButton.Text = "calf/calves"
        Me.PageThreeButton.UseVisualStyleBackColor = True
        '
        'PageFourButton
        '
        Me.PageFourButton.Location = New System.Drawing.Point(11, 163)
        Me.PageFourButton.Name = "PageFourButton"
        Me.PageFourButton.Size = New System.Drawing.Size(166, 23)
        Me.PageFourButton.TabIndex = 91
        Me.PageFourButton.Text = "foot/feet"
        Me.PageFourButton.UseVisualStyleBackColor = True
        '
        'PageFiveButton
        '
        Me.PageFiveButton.Location = New System.Drawing.Point(11, 201)
        Me.PageFiveButton.Name = "PageFiveButton"
        Me.PageFiveButton.Size = New System.Drawing.Size(166, 23)
        Me.PageFiveButton.TabIndex = 92
        Me.PageFiveButton.Text = "ox/oxen"
        Me.PageFiveButton.UseVisualStyleBackColor = True
        '
        'TitleLabel
        '
        Me.TitleLabel.AutoSize = True
        Me.TitleLabel.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.Location = New System.Drawing.Point(45, 15)
        Me.TitleLabel.Name = "TitleLabel"
        Me.TitleLabel.Size = New System.Drawing.Size(107, 20)
        Me.TitleLabel.TabIndex = 93
        Me.TitleLabel.Text = "Quiz Time!"
        '
        'AnswerTextBox
        '
        Me.AnswerTextBox.Location = New System.Drawing.Point(341, 57)
        Me.AnswerTextBox.Name = "AnswerTextBox"
        Me.AnswerTextBox.Size = New System.Drawing.Size(100, 20)
        Me.AnswerTextBox.TabIndex = 95
        '
        'AnswerLabel
        '
        Me.AnswerLabel.AutoSize = True
        Me.AnswerLabel.Location = New System.Drawing.Point(248, 60)
        Me.AnswerLabel.Name = "AnswerLabel"
        Me.AnswerLabel.Size = New System.Drawing.Size(87, 13)
        Me.AnswerLabel.TabIndex = 96
        Me.AnswerLabel.Text = "Enter your Form"
        '
        'HeadingLabel
        '
        Me.HeadingLabel.AutoSize = True
        Me.HeadingLabel.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeadingLabel.Location = New System.Drawing.Point(235, 23)
        Me.HeadingLabel.Name = "HeadingLabel"
        Me.HeadingLabel.Size = New System.Drawing.Size(226, 20)
        Me.HeadingLabel.TabIndex = 97
        Me.HeadingLabel.Text = "Give the accusative plural."
        '
        'CheckButton
        '
        Me.CheckButton.Location = New System.Drawing.Point(48, 77)
        Me.CheckButton.Name = "CheckButton"
        Me.CheckButton.Size = New System.Drawing.Size(141, 23)
        Me.CheckButton.TabIndex = 98
        Me.CheckButton.Text = "Check it!!!!"
        Me.CheckButton.UseVisualStyleBackColor = True
        '
        'LogoPictureBox
        '
        Me.LogoPictureBox.Image = Global.WindowsApplication1.ImageResources.LatinEnding_medium
        Me.LogoPictureBox.Location = New System.Drawing.Point(478, 6)
        Me.LogoPictureBox.Name = "LogoPictureBox"
        Me.LogoPictureBox.Size = New System.Drawing.Size(185, 110)
        Me.LogoPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LogoPictureBox.TabIndex = 99
        Me.LogoPictureBox.TabStop = False
        '
        'FirstLinkLabel
        '
        Me.FirstLinkLabel.AutoSize = True
        Me.FirstLinkLabel.Location = New System.Drawing.Point(9, 280)
        Me.FirstLinkLabel.Name = "FirstLinkLabel"
        Me.FirstLinkLabel.Size = New System.Drawing.Size(383, 13)
        Me.FirstLinkLabel.TabIndex = 101
        Me.FirstLinkLabel.TabStop = True
        Me.FirstLinkLabel.Text = "Author: John Sample         Graphic artist: Marie  (courtesy of graphics." & _
            "compassion.com)"
        '
        'SecondLinkLabel
        '
        Me.SecondLinkLabel.AutoSize = True
        Me.SecondLinkLabel.Location = New System.Drawing.Point(8, 267)
        Me.SecondLinkLabel.Name = "SecondLinkLabel"
        Me.SecondLinkLabel.Size = New System.Drawing.Size(253, 13)
        Me.SecondLinkLabel.TabIndex = 100
        Me.SecondLinkLabel.TabStop = True
        Me.SecondLinkLabel.Text = "© 2008 Dr. Jane Doe and Dr. John Sample"
        '
        'SubtitleLabel
        '
        Me.SubtitleLabel.AutoSize = True
        Me.SubtitleLabel.Location = New System.Drawing.Point(284, 10)
        Me.SubtitleLabel.Name = "SubtitleLabel"
        Me.SubtitleLabel.Size = New System.Drawing.Size(142, 13)
        Me.SubtitleLabel.TabIndex = 102
        Me.SubtitleLabel.Text = "Latin Grammar Decliner"
        '
        'InputPanel
        '
        Me.InputPanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InputPanel.Controls.Add(Me.TitleLabel)
        Me.InputPanel.Controls.Add(Me.PageTwoButton)
        Me.InputPanel.Controls.Add(Me.PageThreeButton)
        Me.InputPanel.Controls.Add(Me.PageFourButton)
        Me.InputPanel.Controls.Add(Me.PageFiveButton)
        Me.InputPanel.Controls.Add(Me.PageOneButton)
        Me.InputPanel.Location = New System.Drawing.Point(12, 6)
        Me.InputPanel.Name = "InputPanel"
        Me.InputPanel.Size = New System.Drawing.Size(206, 236)
        Me.InputPanel.TabIndex = 103
        '
        'CheckPanel
        '
        Me.CheckPanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CheckPanel.Controls.Add(Me.CheckButton)
        Me.CheckPanel.Location = New System.Drawing.Point(224, 6)
        Me.CheckPanel.Name = "CheckPanel"
        Me.CheckPanel.Size = New System.Drawing.Size(248, 110)
        Me.CheckPanel.TabIndex = 104
        '
        'HintButton
        '
        Me.HintButton.Location = New System.Drawing.Point(21, 71)
        Me.HintButton.Name = "HintButton"
        Me.HintButton.Size = New System.Drawing.Size(142, 23)
        Me.HintButton.TabIndex = 105
        Me.HintButton.Text = "Accusative Forms"
        Me.HintButton.UseVisualStyleBackColor = True
        '
        'HintPanel
        '
        Me.HintPanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HintPanel.Controls.Add(Me.AboutButton)
        Me.HintPanel.Controls.Add(Me.HintButton)
        Me.HintPanel.Controls.Add(Me.InfoButton)
        Me.HintPanel.Location = New System.Drawing.Point(478, 122)
        Me.HintPanel.Name = "HintPanel"
        Me.HintPanel.Size = New System.Drawing.Size(185, 120)
        Me.HintPanel.TabIndex = 106
        '
        'ButtonsPanel
        '
        Me.ButtonsPanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ButtonsPanel.Controls.Add(Me.NotesButton)
        Me.ButtonsPanel.Controls.Add(Me.NoteLabel)
        Me.ButtonsPanel.Controls.Add(Me.NoteHeadingLabel)
        Me.ButtonsPanel.Location = New System.Drawing.Point(224, 122)
        Me.ButtonsPanel.Name = "ButtonsPanel"
        Me.ButtonsPanel.Size = New System.Drawing.Size(248, 120)
        Me.ButtonsPanel.TabIndex = 107
        '
        'NotesButton
        '
        Me.NotesButton.Location = New System.Drawing.Point(48, 52)
        Me.NotesButton.Name = "NotesButton"
        Me.NotesButton.Size = New System.Drawing.Size(141, 23)
        Me.NotesButton.TabIndex = 109
        Me.NotesButton.Text = "Notes on Declensions"
        Me.NotesButton.UseVisualStyleBackColor = True
        '
        'NoteLabel
        '
        Me.NoteLabel.AutoSize = True
        Me.NoteLabel.Location = New System.Drawing.Point(50, 2)
        Me.NoteLabel.Name = "NoteLabel"
        Me.NoteLabel.Size = New System.Drawing.Size(151, 13)
        Me.NoteLabel.TabIndex = 108
        Me.NoteLabel.Text = "General Grammar Reviews"
        '
        'NoteHeadingLabel
        '
        Me.NoteHeadingLabel.AutoSize = True
        Me.NoteHeadingLabel.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoteHeadingLabel.Location = New System.Drawing.Point(49, 13)
        Me.NoteHeadingLabel.Name = "NoteHeadingLabel"
        Me.NoteHeadingLabel.Size = New System.Drawing.Size(158, 20)
        Me.NoteHeadingLabel.TabIndex = 108
        Me.NoteHeadingLabel.Text = "New Exercises:"
        '
        'FooterLabel
        '
        Me.FooterLabel.AutoSize = True
        Me.FooterLabel.Location = New System.Drawing.Point(87, 245)
        Me.FooterLabel.Name = "FooterLabel"
        Me.FooterLabel.Size = New System.Drawing.Size(494, 13)
        Me.FooterLabel.TabIndex = 108
        Me.FooterLabel.Text = "The exercises are adapted from The Oxford Latin Course, Part 1; Read Latin, Write" & _
            " Latin; and F.R. Authors' Latin New Beginnings."
        '
        'Form6
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(675, 297)
        Me.Controls.Add(Me.FooterLabel)
        Me.Controls.Add(Me.ButtonsPanel)
        Me.Controls.Add(Me.SecondLinkLabel)
        Me.Controls.Add(Me.SubtitleLabel)
        Me.Controls.Add(Me.FirstLinkLabel)
        Me.Controls.Add(Me.LogoPictureBox)
        Me.Controls.Add(Me.HeadingLabel)
        Me.Controls.Add(Me.AnswerLabel)
        Me.Controls.Add(Me.AnswerTextBox)
        Me.Controls.Add(Me.InputPanel)
        Me.Controls.Add(Me.CheckPanel)
        Me.Controls.Add(Me.HintPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "Form6"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form6"
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InputPanel.ResumeLayout(False)
        Me.InputPanel.PerformLayout()
        Me.CheckPanel.ResumeLayout(False)
        Me.HintPanel.ResumeLayout(False)
        Me.ButtonsPanel.ResumeLayout(False)
        Me.ButtonsPanel.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents InfoButton As System.Windows.Forms.Button
    Friend WithEvents AboutButton As System.Windows.Forms.Button
    Friend WithEvents PageOneButton As System.Windows.Forms.Button
    Friend WithEvents PageTwoButton As System.Windows.Forms.Button
    Friend WithEvents PageThreeButton As System.Windows.Forms.Button
    Friend WithEvents PageFourButton As System.Windows.Forms.Button
    Friend WithEvents PageFiveButton As System.Windows.Forms.Button
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents AnswerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AnswerLabel As System.Windows.Forms.Label
    Friend WithEvents HeadingLabel As System.Windows.Forms.Label
    Friend WithEvents CheckButton As System.Windows.Forms.Button
    Friend WithEvents LogoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents FirstLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents SecondLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents SubtitleLabel As System.Windows.Forms.Label
    Friend WithEvents InputPanel As System.Windows.Forms.Panel
    Friend WithEvents CheckPanel As System.Windows.Forms.Panel
    Friend WithEvents HintButton As System.Windows.Forms.Button
    Friend WithEvents HintPanel As System.Windows.Forms.Panel
    Friend WithEvents ButtonsPanel As System.Windows.Forms.Panel
    Friend WithEvents NotesButton As System.Windows.Forms.Button
    Friend WithEvents NoteLabel As System.Windows.Forms.Label
    Friend WithEvents NoteHeadingLabel As System.Windows.Forms.Label
    Friend WithEvents FooterLabel As System.Windows.Forms.Label
End Class
