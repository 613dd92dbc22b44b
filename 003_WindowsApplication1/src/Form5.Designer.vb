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
        Me.prefixBox = New System.Windows.Forms.TextBox
        Me.backButton = New System.Windows.Forms.Button
        Me.helpButton2 = New System.Windows.Forms.Button
        Me.aboutButton2 = New System.Windows.Forms.Button
        Me.rightColumnButton12 = New System.Windows.Forms.Button
        Me.rightColumnButton22 = New System.Windows.Forms.Button
        Me.rightColumnButton32 = New System.Windows.Forms.Button
        Me.rightColumnButton42 = New System.Windows.Forms.Button
        Me.rightColumnButton52 = New System.Windows.Forms.Button
        Me.rightColumnButton62 = New System.Windows.Forms.Button
        Me.leftColumnButton12 = New System.Windows.Forms.Button
        Me.leftColumnButton22 = New System.Windows.Forms.Button
        Me.leftColumnButton32 = New System.Windows.Forms.Button
        Me.leftColumnButton42 = New System.Windows.Forms.Button
        Me.leftColumnButton52 = New System.Windows.Forms.Button
        Me.leftColumnButton62 = New System.Windows.Forms.Button
        Me.rowOneLabel = New System.Windows.Forms.Label
        Me.rowTwoLabel = New System.Windows.Forms.Label
        Me.rowThreeLabel = New System.Windows.Forms.Label
        Me.rowFourLabel = New System.Windows.Forms.Label
        Me.rowFiveLabel = New System.Windows.Forms.Label
        Me.rowSixLabel = New System.Windows.Forms.Label
        Me.topRightLabel = New System.Windows.Forms.Label
        Me.topMiddleLabel = New System.Windows.Forms.Label
        Me.suffixBox = New System.Windows.Forms.TextBox
        Me.endingBox = New System.Windows.Forms.TextBox
        Me.detailsPanel = New System.Windows.Forms.Panel
        Me.panelFootnoteLabel = New System.Windows.Forms.Label
        Me.panelRowLabel4 = New System.Windows.Forms.Label
        Me.panelRowLabel1 = New System.Windows.Forms.Label
        Me.panelRowLabel2 = New System.Windows.Forms.Label
        Me.panelRowLabel3 = New System.Windows.Forms.Label
        Me.logoPictureBox = New System.Windows.Forms.PictureBox
        Me.supportLink = New System.Windows.Forms.LinkLabel
        Me.homepageLink = New System.Windows.Forms.LinkLabel
        Me.resultPanel = New System.Windows.Forms.Panel
        Me.detailsPanel.SuspendLayout()
        CType(Me.logoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'prefixBox
        '
        Me.prefixBox.Location = New System.Drawing.Point(116, 144)
        Me.prefixBox.Name = "prefixBox"
        Me.prefixBox.Size = New System.Drawing.Size(100, 20)
        Me.prefixBox.TabIndex = 87
        '
        'backButton
        '
        Me.backButton.Location = New System.Drawing.Point(20, 248)
        Me.backButton.Name = "backButton"
        Me.backButton.Size = New System.Drawing.Size(129, 23)
        Me.backButton.TabIndex = 86
        Me.backButton.Text = "Recount Word"
        Me.backButton.UseVisualStyleBackColor = True
        '
        'helpButton2
        '
        Me.helpButton2.Location = New System.Drawing.Point(20, 219)
        Me.helpButton2.Name = "helpButton2"
        Me.helpButton2.Size = New System.Drawing.Size(129, 23)
        Me.helpButton2.TabIndex = 85
        Me.helpButton2.Text = "Recount Button"
        Me.helpButton2.UseVisualStyleBackColor = True
        '
        'aboutButton2
        '
        Me.aboutButton2.Location = New System.Drawing.Point(20, 190)
        Me.aboutButton2.Name = "aboutButton2"
        Me.aboutButton2.Size = New System.Drawing.Size(129, 23)
        Me.aboutButton2.TabIndex = 84
        Me.aboutButton2.Text = "Reset"
        Me.aboutButton2.UseVisualStyleBackColor = True
        '
        'rightColumnButton12
        '
        Me.rightColumnButton12.Location = New System.Drawing.Point(502, 229)
        Me.rightColumnButton12.Name = "rightColumnButton12"
        Me.rightColumnButton12.Size = New System.Drawing.Size(75, 13)
        Me.rightColumnButton12.TabIndex = 82
        Me.rightColumnButton12.UseVisualStyleBackColor = True
        '
        'rightColumnButton22
        '
        Me.rightColumnButton22.Location = New System.Drawing.Point(502, 190)
        Me.rightColumnButton22.Name = "rightColumnButton22"
        Me.rightColumnButton22.Size = New System.Drawing.Size(75, 13)
        Me.rightColumnButton22.TabIndex = 81
        Me.rightColumnButton22.UseVisualStyleBackColor = True
        '
        'rightColumnButton32
        '
        Me.rightColumnButton32.Location = New System.Drawing.Point(502, 155)
        Me.rightColumnButton32.Name = "rightColumnButton32"
        Me.rightColumnButton32.Size = New System.Drawing.Size(75, 13)
        Me.rightColumnButton32.TabIndex = 80
        Me.rightColumnButton32.UseVisualStyleBackColor = True
        '
        'rightColumnButton42
        '
        Me.rightColumnButton42.Location = New System.Drawing.Point(502, 117)
        Me.rightColumnButton42.Name = "rightColumnButton42"
        Me.rightColumnButton42.Size = New System.Drawing.Size(75, 13)
        Me.rightColumnButton42.TabIndex = 79
        Me.rightColumnButton42.UseVisualStyleBackColor = True
        '
        'rightColumnButton52
        '
        Me.rightColumnButton52.Location = New System.Drawing.Point(502, 84)
        Me.rightColumnButton52.Name = "rightColumnButton52"
        Me.rightColumnButton52.Size = New System.Drawing.Size(75, 13)
        Me.rightColumnButton52.TabIndex = 78
        Me.rightColumnButton52.UseVisualStyleBackColor = True
        '
        'rightColumnButton62
        '
        Me.rightColumnButton62.Location = New System.Drawing.Point(502, 36)
        Me.rightColumnButton62.Name = "rightColumnButton62"
        Me.rightColumnButton62.Size = New System.Drawing.Size(75, 13)
        Me.rightColumnButton62.TabIndex = 77
        Me.rightColumnButton62.UseVisualStyleBackColor = True
        '
        'leftColumnButton12
        '
        Me.leftColumnButton12.Location = New System.Drawing.Point(317, 229)
        Me.leftColumnButton12.Name = "leftColumnButton12"
        Me.leftColumnButton12.Size = New System.Drawing.Size(75, 13)
        Me.leftColumnButton12.TabIndex = 76
        Me.leftColumnButton12.UseVisualStyleBackColor = True
        '
        'leftColumnButton22
        '
        Me.leftColumnButton22.Location = New System.Drawing.Point(317, 190)
        Me.leftColumnButton22.Name = "leftColumnButton22"
        Me.leftColumnButton22.Size = New System.Drawing.Size(75, 13)
        Me.leftColumnButton22.TabIndex = 75
        Me.leftColumnButton22.UseVisualStyleBackColor = True
        '
        'leftColumnButton32
        '
        Me.leftColumnButton32.Location = New System.Drawing.Point(317, 155)
        Me.leftColumnButton32.Name = "leftColumnButton32"
        Me.leftColumnButton32.Size = New System.Drawing.Size(75, 13)
        Me.leftColumnButton32.TabIndex = 74
        Me.leftColumnButton32.UseVisualStyleBackColor = True
        '
        'leftColumnButton42
        '
        Me.leftColumnButton42.Location = New System.Drawing.Point(317, 117)
        Me.leftColumnButton42.Name = "leftColumnButton42"
        Me.leftColumnButton42.Size = New System.Drawing.Size(75, 13)
        Me.leftColumnButton42.TabIndex = 73
        Me.leftColumnButton42.UseVisualStyleBackColor = True
        '
        'leftColumnButton52
        '
        Me.leftColumnButton52.Location = New System.Drawing.Point(317, 84)
        Me.leftColumnButton52.Name = "leftColumnButton52"
        Me.leftColumnButton52.Size = New System.Drawing.Size(75, 13)
        Me.leftColumnButton52.TabIndex = 72
        Me.leftColumnButton52.UseVisualStyleBackColor = True
        '
        'leftColumnButton62
        '
        Me.leftColumnButton62.Location = New System.Drawing.Point(317, 36)
        Me.leftColumnButton62.Name = "leftColumnButton62"
        Me.leftColumnButton62.Size = New System.Drawing.Size(75, 13)
        Me.leftColumnButton62.TabIndex = 71
        Me.leftColumnButton62.UseVisualStyleBackColor = True
        '
        'rowOneLabel
        '
        Me.rowOneLabel.AutoSize = True
        Me.rowOneLabel.Location = New System.Drawing.Point(229, 229)
        Me.rowOneLabel.Name = "rowOneLabel"
        Me.rowOneLabel.Size = New System.Drawing.Size(45, 13)
        Me.rowOneLabel.TabIndex = 70
        Me.rowOneLabel.Text = "Button1"
        '
        'rowTwoLabel
        '
        Me.rowTwoLabel.AutoSize = True
        Me.rowTwoLabel.Location = New System.Drawing.Point(228, 190)
        Me.rowTwoLabel.Name = "rowTwoLabel"
        Me.rowTwoLabel.Size = New System.Drawing.Size(49, 13)
        Me.rowTwoLabel.TabIndex = 69
        Me.rowTwoLabel.Text = "Button2"
        '
        'rowThreeLabel
        '
        Me.rowThreeLabel.AutoSize = True
        Me.rowThreeLabel.Location = New System.Drawing.Point(228, 155)
        Me.rowThreeLabel.Name = "rowThreeLabel"
        Me.rowThreeLabel.Size = New System.Drawing.Size(60, 13)
        Me.rowThreeLabel.TabIndex = 68
        Me.rowThreeLabel.Text = "Dropdown2"
        '
        'rowFourLabel
        '
        Me.rowFourLabel.AutoSize = True
        Me.rowFourLabel.Location = New System.Drawing.Point(228, 117)
        Me.rowFourLabel.Name = "rowFourLabel"
        Me.rowFourLabel.Size = New System.Drawing.Size(38, 13)
        Me.rowFourLabel.TabIndex = 67
        Me.rowFourLabel.Text = "Label7"
        '
        'rowFiveLabel
        '
        Me.rowFiveLabel.AutoSize = True
        Me.rowFiveLabel.Location = New System.Drawing.Point(228, 84)
        Me.rowFiveLabel.Name = "rowFiveLabel"
        Me.rowFiveLabel.Size = New System.Drawing.Size(46, 13)
        Me.rowFiveLabel.TabIndex = 66
        Me.rowFiveLabel.Text = "Button1"
        '
        'rowSixLabel
        '
        Me.rowSixLabel.AutoSize = True
        Me.rowSixLabel.Location = New System.Drawing.Point(228, 36)
        Me.rowSixLabel.Name = "rowSixLabel"
        Me.rowSixLabel.Size = New System.Drawing.Size(60, 13)
        Me.rowSixLabel.TabIndex = 65
        Me.rowSixLabel.Text = "Dropdown1"
        '
        'topRightLabel
        '
        Me.topRightLabel.AutoSize = True
        Me.topRightLabel.Location = New System.Drawing.Point(521, 9)
        Me.topRightLabel.Name = "topRightLabel"
        Me.topRightLabel.Size = New System.Drawing.Size(33, 13)
        Me.topRightLabel.TabIndex = 64
        Me.topRightLabel.Text = "Label"
        '
        'topMiddleLabel
        '
        Me.topMiddleLabel.AutoSize = True
        Me.topMiddleLabel.Location = New System.Drawing.Point(332, 9)
        Me.topMiddleLabel.Name = "topMiddleLabel"
        Me.topMiddleLabel.Size = New System.Drawing.Size(45, 13)
        Me.topMiddleLabel.TabIndex = 63
        Me.topMiddleLabel.Text = "Button5"
        '
        'suffixBox
        '
        Me.suffixBox.Location = New System.Drawing.Point(116, 120)
        Me.suffixBox.Name = "suffixBox"
        Me.suffixBox.Size = New System.Drawing.Size(100, 20)
        Me.suffixBox.TabIndex = 62
        '
        'endingBox
        '
        Me.endingBox.Location = New System.Drawing.Point(116, 94)
        Me.endingBox.Name = "endingBox"
        Me.endingBox.Size = New System.Drawing.Size(100, 20)
        Me.endingBox.TabIndex = 61
        '
        'detailsPanel
        '
        Me.detailsPanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.detailsPanel.Controls.Add(Me.panelFootnoteLabel)
        Me.detailsPanel.Controls.Add(Me.panelRowLabel4)
        Me.detailsPanel.Controls.Add(Me.panelRowLabel1)
        Me.detailsPanel.Controls.Add(Me.panelRowLabel2)
        Me.detailsPanel.Controls.Add(Me.panelRowLabel3)
        Me.detailsPanel.Location = New System.Drawing.Point(12, 65)
        Me.detailsPanel.Name = "detailsPanel"
        Me.detailsPanel.Size = New System.Drawing.Size(212, 122)
        Me.detailsPanel.TabIndex = 88
        '
        'panelFootnoteLabel
        '
        Me.panelFootnoteLabel.AutoSize = True
        Me.panelFootnoteLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.panelFootnoteLabel.Location = New System.Drawing.Point(44, 100)
        Me.panelFootnoteLabel.Name = "panelFootnoteLabel"
        Me.panelFootnoteLabel.Size = New System.Drawing.Size(102, 13)
        Me.panelFootnoteLabel.TabIndex = 92
        Me.panelFootnoteLabel.Text = "Tenses: F1 through F4"
        '
        'panelRowLabel4
        '
        Me.panelRowLabel4.AutoSize = True
        Me.panelRowLabel4.Location = New System.Drawing.Point(3, 80)
        Me.panelRowLabel4.Name = "panelRowLabel4"
        Me.panelRowLabel4.Size = New System.Drawing.Size(90, 13)
        Me.panelRowLabel4.TabIndex = 31
        Me.panelRowLabel4.Text = "Perfect Active: F4"
        '
        'panelRowLabel1
        '
        Me.panelRowLabel1.AutoSize = True
        Me.panelRowLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.panelRowLabel1.Location = New System.Drawing.Point(3, 11)
        Me.panelRowLabel1.Name = "panelRowLabel1"
        Me.panelRowLabel1.Size = New System.Drawing.Size(192, 13)
        Me.panelRowLabel1.TabIndex = 91
        Me.panelRowLabel1.Text = "Cases: F5 through F12 (Fx.5 for ablatives)"
        '
        'panelRowLabel2
        '
        Me.panelRowLabel2.AutoSize = True
        Me.panelRowLabel2.Location = New System.Drawing.Point(3, 30)
        Me.panelRowLabel2.Name = "panelRowLabel2"
        Me.panelRowLabel2.Size = New System.Drawing.Size(101, 13)
        Me.panelRowLabel2.TabIndex = 2
        Me.panelRowLabel2.Text = "Present Active: F3"
        '
        'panelRowLabel3
        '
        Me.panelRowLabel3.AutoSize = True
        Me.panelRowLabel3.Location = New System.Drawing.Point(3, 56)
        Me.panelRowLabel3.Name = "panelRowLabel3"
        Me.panelRowLabel3.Size = New System.Drawing.Size(87, 13)
        Me.panelRowLabel3.TabIndex = 3
        Me.panelRowLabel3.Text = "Perfect Passive"
        '
        'logoPictureBox
        '
        Me.logoPictureBox.Image = CType(ImageResources.Logo, System.Drawing.Image)
        Me.logoPictureBox.Location = New System.Drawing.Point(64, 14)
        Me.logoPictureBox.Name = "logoPictureBox"
        Me.logoPictureBox.Size = New System.Drawing.Size(85, 45)
        Me.logoPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.logoPictureBox.TabIndex = 83
        Me.logoPictureBox.TabStop = False
        '
        'supportLink
        '
        Me.supportLink.AutoSize = True
        Me.supportLink.Location = New System.Drawing.Point(185, 268)
        Me.supportLink.Name = "supportLink"
        Me.supportLink.Size = New System.Drawing.Size(383, 13)
        Me.supportLink.TabIndex = 90
        Me.supportLink.TabStop = True
        Me.supportLink.Text = "This program was programmed in Visual Basic 2008 and was based upon the IDF progr" & _
            "am made in C++ by Sam Carter"
        '
        'homepageLink
        '
        Me.homepageLink.AutoSize = True
        Me.homepageLink.Location = New System.Drawing.Point(185, 245)
        Me.homepageLink.Name = "homepageLink"
        Me.homepageLink.Size = New System.Drawing.Size(253, 13)
        Me.homepageLink.TabIndex = 89
        Me.homepageLink.TabStop = True
        Me.homepageLink.Text = "Copyright Sam Carter, IxveNo 2012. All rights reserved."
        '
        'resultPanel
        '
        Me.resultPanel.Location = New System.Drawing.Point(230, 4)
        Me.resultPanel.Name = "resultPanel"
        Me.resultPanel.Size = New System.Drawing.Size(357, 238)
        Me.resultPanel.TabIndex = 91
        '
        'Form5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(591, 285)
        Me.Controls.Add(Me.resultPanel)
        Me.Controls.Add(Me.supportLink)
        Me.Controls.Add(Me.homepageLink)
        Me.Controls.Add(Me.prefixBox)
        Me.Controls.Add(Me.backButton)
        Me.Controls.Add(Me.helpButton2)
        Me.Controls.Add(Me.aboutButton2)
        Me.Controls.Add(Me.logoPictureBox)
        Me.Controls.Add(Me.rightColumnButton12)
        Me.Controls.Add(Me.rightColumnButton22)
        Me.Controls.Add(Me.rightColumnButton32)
        Me.Controls.Add(Me.rightColumnButton42)
        Me.Controls.Add(Me.rightColumnButton52)
        Me.Controls.Add(Me.rightColumnButton62)
        Me.Controls.Add(Me.leftColumnButton12)
        Me.Controls.Add(Me.leftColumnButton22)
        Me.Controls.Add(Me.leftColumnButton32)
        Me.Controls.Add(Me.leftColumnButton42)
        Me.Controls.Add(Me.leftColumnButton52)
        Me.Controls.Add(Me.leftColumnButton62)
        Me.Controls.Add(Me.rowOneLabel)
        Me.Controls.Add(Me.rowTwoLabel)
        Me.Controls.Add(Me.rowThreeLabel)
        Me.Controls.Add(Me.rowFourLabel)
        Me.Controls.Add(Me.rowFiveLabel)
        Me.Controls.Add(Me.rowSixLabel)
        Me.Controls.Add(Me.topRightLabel)
        Me.Controls.Add(Me.topMiddleLabel)
        Me.Controls.Add(Me.suffixBox)
        Me.Controls.Add(Me.endingBox)
        Me.Controls.Add(Me.detailsPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "Form5"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Brivelia Latin Decliner"
        Me.detailsPanel.ResumeLayout(False)
        Me.detailsPanel.PerformLayout()
        CType(Me.logoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents prefixBox As System.Windows.Forms.TextBox
    Friend WithEvents backButton As System.Windows.Forms.Button
    Friend WithEvents helpButton2 As System.Windows.Forms.Button
    Friend WithEvents aboutButton2 As System.Windows.Forms.Button
    Friend WithEvents logoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents rightColumnButton12 As System.Windows.Forms.Button
    Friend WithEvents rightColumnButton22 As System.Windows.Forms.Button
    Friend WithEvents rightColumnButton32 As System.Windows.Forms.Button
    Friend WithEvents rightColumnButton42 As System.Windows.Forms.Button
    Friend WithEvents rightColumnButton52 As System.Windows.Forms.Button
    Friend WithEvents rightColumnButton62 As System.Windows.Forms.Button
    Friend WithEvents leftColumnButton12 As System.Windows.Forms.Button
    Friend WithEvents leftColumnButton22 As System.Windows.Forms.Button
    Friend WithEvents leftColumnButton32 As System.Windows.Forms.Button
    Friend WithEvents leftColumnButton42 As System.Windows.Forms.Button
    Friend WithEvents leftColumnButton52 As System.Windows.Forms.Button
    Friend WithEvents leftColumnButton62 As System.Windows.Forms.Button
    Friend WithEvents rowOneLabel As System.Windows.Forms.Label
    Friend WithEvents rowTwoLabel As System.Windows.Forms.Label
    Friend WithEvents rowThreeLabel As System.Windows.Forms.Label
    Friend WithEvents rowFourLabel As System.Windows.Forms.Label
    Friend WithEvents rowFiveLabel As System.Windows.Forms.Label
    Friend WithEvents rowSixLabel As System.Windows.Forms.Label
    Friend WithEvents topRightLabel As System.Windows.Forms.Label
    Friend WithEvents topMiddleLabel As System.Windows.Forms.Label
    Friend WithEvents suffixBox As System.Windows.Forms.TextBox
    Friend WithEvents endingBox As System.Windows.Forms.TextBox
    Friend WithEvents detailsPanel As System.Windows.Forms.Panel
    Friend WithEvents panelRowLabel4 As System.Windows.Forms.Label
    Friend WithEvents panelRowLabel2 As System.Windows.Forms.Label
    Friend WithEvents panelRowLabel3 As System.Windows.Forms.Label
    Friend WithEvents supportLink As System.Windows.Forms.LinkLabel
    Friend WithEvents homepageLink As System.Windows.Forms.LinkLabel
    Friend WithEvents panelFootnoteLabel As System.Windows.Forms.Label
    Friend WithEvents panelRowLabel1 As System.Windows.Forms.Label
    Friend WithEvents resultPanel As System.Windows.Forms.Panel
End Class
