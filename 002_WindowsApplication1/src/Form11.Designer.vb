<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form11
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form11))
        Me.InfoLabel01 = New System.Windows.Forms.Label
        Me.InfoLabel02 = New System.Windows.Forms.Label
        Me.InfoLabel03 = New System.Windows.Forms.Label
        Me.InfoLabel04 = New System.Windows.Forms.Label
        Me.InfoLabel05 = New System.Windows.Forms.Label
        Me.InfoLabel06 = New System.Windows.Forms.Label
        Me.InfoLabel07 = New System.Windows.Forms.Label
        Me.InfoLabel08 = New System.Windows.Forms.Label
        Me.ActionButton01 = New System.Windows.Forms.Button
        Me.ActionButton02 = New System.Windows.Forms.Button
        Me.ActionButton03 = New System.Windows.Forms.Button
        Me.ActionButton04 = New System.Windows.Forms.Button
        Me.InfoLabel09 = New System.Windows.Forms.Label
        Me.InfoLabel10 = New System.Windows.Forms.Label
        Me.InfoLabel11 = New System.Windows.Forms.Label
        Me.InfoLabel12 = New System.Windows.Forms.Label
        Me.InfoLabel13 = New System.Windows.Forms.Label
        Me.ActionButton05 = New System.Windows.Forms.Button
        Me.ActionButton06 = New System.Windows.Forms.Button
        Me.InfoLabel14 = New System.Windows.Forms.Label
        Me.InfoLabel15 = New System.Windows.Forms.Label
        Me.InfoLabel16 = New System.Windows.Forms.Label
        Me.InfoLabel17 = New System.Windows.Forms.Label
        Me.InfoLabel18 = New System.Windows.Forms.Label
        Me.InfoLabel19 = New System.Windows.Forms.Label
        Me.InfoLabel20 = New System.Windows.Forms.Label
        Me.InfoLabel21 = New System.Windows.Forms.Label
        Me.InfoLabel22 = New System.Windows.Forms.Label
        Me.InfoLabel23 = New System.Windows.Forms.Label
        Me.InfoLabel24 = New System.Windows.Forms.Label
        Me.InfoLabel25 = New System.Windows.Forms.Label
        Me.InfoLabel26 = New System.Windows.Forms.Label
        Me.InfoLabel27 = New System.Windows.Forms.Label
        Me.InfoLabel28 = New System.Windows.Forms.Label
        Me.ActionButton07 = New System.Windows.Forms.Button
        Me.ActionButton08 = New System.Windows.Forms.Button
        Me.InfoLabel29 = New System.Windows.Forms.Label
        Me.InfoLabel30 = New System.Windows.Forms.Label
        Me.InfoLabel31 = New System.Windows.Forms.Label
        Me.InfoLabel32 = New System.Windows.Forms.Label
        Me.ContentPanel01 = New System.Windows.Forms.Panel
        Me.ResultLabel3 = New System.Windows.Forms.Label
        Me.ResultLabel4 = New System.Windows.Forms.Label
        Me.InfoLabel33 = New System.Windows.Forms.Label
        Me.InfoLabel34 = New System.Windows.Forms.Label
        Me.ActionButton09 = New System.Windows.Forms.Button
        Me.ActionButton10 = New System.Windows.Forms.Button
        Me.ActionButton11 = New System.Windows.Forms.Button
        Me.InfoLabel35 = New System.Windows.Forms.Label
        Me.InfoLabel36 = New System.Windows.Forms.Label
        Me.InfoLabel37 = New System.Windows.Forms.Label
        Me.InfoLabel38 = New System.Windows.Forms.Label
        Me.InfoLabel39 = New System.Windows.Forms.Label
        Me.InfoLabel40 = New System.Windows.Forms.Label
        Me.InfoLabel41 = New System.Windows.Forms.Label
        Me.InfoLabel42 = New System.Windows.Forms.Label
        Me.ActionButton12 = New System.Windows.Forms.Button
        Me.ActionButton13 = New System.Windows.Forms.Button
        Me.ActionButton14 = New System.Windows.Forms.Button
        Me.ActionButton15 = New System.Windows.Forms.Button
        Me.ActionButton16 = New System.Windows.Forms.Button
        Me.ActionButton17 = New System.Windows.Forms.Button
        Me.ActionButton18 = New System.Windows.Forms.Button
        Me.ActionButton19 = New System.Windows.Forms.Button
        Me.ContentPanel02 = New System.Windows.Forms.Panel
        Me.ActionButton20 = New System.Windows.Forms.Button
        Me.ActionButton21 = New System.Windows.Forms.Button
        Me.ActionButton22 = New System.Windows.Forms.Button
        Me.CellButton02 = New System.Windows.Forms.Button
        Me.CellButton03 = New System.Windows.Forms.Button
        Me.CellButton04 = New System.Windows.Forms.Button
        Me.CellButton05 = New System.Windows.Forms.Button
        Me.CellButton06 = New System.Windows.Forms.Button
        Me.CellButton07 = New System.Windows.Forms.Button
        Me.CaptionLabel01 = New System.Windows.Forms.Label
        Me.CaptionLabel02 = New System.Windows.Forms.Label
        Me.CellButton08 = New System.Windows.Forms.Button
        Me.CaptionLabel03 = New System.Windows.Forms.Label
        Me.CellButton09 = New System.Windows.Forms.Button
        Me.CaptionLabel04 = New System.Windows.Forms.Label
        Me.CellButton10 = New System.Windows.Forms.Button
        Me.CaptionLabel05 = New System.Windows.Forms.Label
        Me.CellButton11 = New System.Windows.Forms.Button
        Me.CaptionLabel06 = New System.Windows.Forms.Label
        Me.CellButton12 = New System.Windows.Forms.Button
        Me.CaptionLabel07 = New System.Windows.Forms.Label
        Me.CaptionLabel08 = New System.Windows.Forms.Label
        Me.CellButton13 = New System.Windows.Forms.Button
        Me.CaptionLabel09 = New System.Windows.Forms.Label
        Me.CaptionLabel10 = New System.Windows.Forms.Label
        Me.CellButton14 = New System.Windows.Forms.Button
        Me.CellButton15 = New System.Windows.Forms.Button
        Me.CellButton16 = New System.Windows.Forms.Button
        Me.CellButton17 = New System.Windows.Forms.Button
        Me.CellButton18 = New System.Windows.Forms.Button
        Me.CellButton19 = New System.Windows.Forms.Button
        Me.CellButton20 = New System.Windows.Forms.Button
        Me.CaptionLabel11 = New System.Windows.Forms.Label
        Me.CaptionLabel12 = New System.Windows.Forms.Label
        Me.CaptionLabel13 = New System.Windows.Forms.Label
        Me.CaptionLabel14 = New System.Windows.Forms.Label
        Me.CaptionLabel15 = New System.Windows.Forms.Label
        Me.CaptionLabel16 = New System.Windows.Forms.Label
        Me.CaptionLabel17 = New System.Windows.Forms.Label
        Me.CaptionLabel18 = New System.Windows.Forms.Label
        Me.CaptionLabel19 = New System.Windows.Forms.Label
        Me.CellButton21 = New System.Windows.Forms.Button
        Me.CaptionLabel20 = New System.Windows.Forms.Label
        Me.CaptionLabel21 = New System.Windows.Forms.Label
        Me.CellButton22 = New System.Windows.Forms.Button
        Me.CaptionLabel22 = New System.Windows.Forms.Label
        Me.CaptionLabel23 = New System.Windows.Forms.Label
        Me.CaptionLabel24 = New System.Windows.Forms.Label
        Me.CaptionLabel25 = New System.Windows.Forms.Label
        Me.CellButton23 = New System.Windows.Forms.Button
        Me.CaptionLabel26 = New System.Windows.Forms.Label
        Me.CellButton24 = New System.Windows.Forms.Button
        Me.CaptionLabel27 = New System.Windows.Forms.Label
        Me.CellButton25 = New System.Windows.Forms.Button
        Me.CaptionLabel28 = New System.Windows.Forms.Label
        Me.CellButton26 = New System.Windows.Forms.Button
        Me.CaptionLabel29 = New System.Windows.Forms.Label
        Me.CellButton27 = New System.Windows.Forms.Button
        Me.CaptionLabel30 = New System.Windows.Forms.Label
        Me.CellButton28 = New System.Windows.Forms.Button
        Me.CellButton29 = New System.Windows.Forms.Button
        Me.CaptionLabel31 = New System.Windows.Forms.Label
        Me.CellButton30 = New System.Windows.Forms.Button
        Me.LinkLabel01 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel
        Me.Button1 = New System.Windows.Forms.Button
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label3 = New System.Windows.Forms.Label
        Me.Button4 = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.Button7 = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.Button8 = New System.Windows.Forms.Button
        Me.Label7 = New System.Windows.Forms.Label
        Me.Button9 = New System.Windows.Forms.Button
        Me.Label8 = New System.Windows.Forms.Label
        Me.Button10 = New System.Windows.Forms.Button
        Me.Label9 = New System.Windows.Forms.Label
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Label10 = New System.Windows.Forms.Label
        Me.Button13 = New System.Windows.Forms.Button
        Me.Label11 = New System.Windows.Forms.Label
        Me.Button14 = New System.Windows.Forms.Button
        Me.Label12 = New System.Windows.Forms.Label
        Me.Button15 = New System.Windows.Forms.Button
        Me.Label13 = New System.Windows.Forms.Label
        Me.Button16 = New System.Windows.Forms.Button
        Me.Label14 = New System.Windows.Forms.Label
        Me.Button17 = New System.Windows.Forms.Button
        Me.Button18 = New System.Windows.Forms.Button
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Button19 = New System.Windows.Forms.Button
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Button20 = New System.Windows.Forms.Button
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Button21 = New System.Windows.Forms.Button
        Me.Button22 = New System.Windows.Forms.Button
        Me.TitleLabel = New System.Windows.Forms.Label
        Me.MainPanel = New System.Windows.Forms.Panel
        Me.OptionGroup = New System.Windows.Forms.GroupBox
        Me.OptionRadio18 = New System.Windows.Forms.RadioButton
        Me.OptionRadio23 = New System.Windows.Forms.RadioButton
        Me.OptionRadio19 = New System.Windows.Forms.RadioButton
        Me.OptionRadio10 = New System.Windows.Forms.RadioButton
        Me.OptionRadio20 = New System.Windows.Forms.RadioButton
        Me.OptionRadio12 = New System.Windows.Forms.RadioButton
        Me.OptionRadio21 = New System.Windows.Forms.RadioButton
        Me.OptionRadio11 = New System.Windows.Forms.RadioButton
        Me.OptionRadio22 = New System.Windows.Forms.RadioButton
        Me.OptionRadio9 = New System.Windows.Forms.RadioButton
        Me.OptionRadio17 = New System.Windows.Forms.RadioButton
        Me.OptionRadio8 = New System.Windows.Forms.RadioButton
        Me.OptionRadio16 = New System.Windows.Forms.RadioButton
        Me.OptionRadio7 = New System.Windows.Forms.RadioButton
        Me.OptionRadio15 = New System.Windows.Forms.RadioButton
        Me.OptionRadio6 = New System.Windows.Forms.RadioButton
        Me.OptionRadio14 = New System.Windows.Forms.RadioButton
        Me.ElesRadio = New System.Windows.Forms.RadioButton
        Me.OptionRadio13 = New System.Windows.Forms.RadioButton
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.StatusLabel = New System.Windows.Forms.Label
        Me.TenseGroup = New System.Windows.Forms.GroupBox
        Me.OptionRadio24 = New System.Windows.Forms.RadioButton
        Me.OptionRadio25 = New System.Windows.Forms.RadioButton
        Me.OptionRadio26 = New System.Windows.Forms.RadioButton
        Me.YetAlreadyRadio = New System.Windows.Forms.RadioButton
        Me.NotAnyMoreRadio2 = New System.Windows.Forms.RadioButton
        Me.NotAnyMoreRadio = New System.Windows.Forms.RadioButton
        Me.EverRadio = New System.Windows.Forms.RadioButton
        Me.AnyRadio = New System.Windows.Forms.RadioButton
        Me.NoEverRadio = New System.Windows.Forms.RadioButton
        Me.ResultLabel1 = New System.Windows.Forms.Label
        Me.HelpLink = New System.Windows.Forms.LinkLabel
        Me.ResultLabel2 = New System.Windows.Forms.Label
        Me.ContentPanel01.SuspendLayout()
        Me.ContentPanel02.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.MainPanel.SuspendLayout()
        Me.OptionGroup.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TenseGroup.SuspendLayout()
        Me.SuspendLayout()
        '
        'InfoLabel01
        '
        Me.InfoLabel01.AutoSize = True
        Me.InfoLabel01.Location = New System.Drawing.Point(460, 398)
        Me.InfoLabel01.Name = "InfoLabel01"
        Me.InfoLabel01.Size = New System.Drawing.Size(13, 13)
        Me.InfoLabel01.TabIndex = 73
        Me.InfoLabel01.Text = "tu"
        '
        'InfoLabel02
        '
        Me.InfoLabel02.AutoSize = True
        Me.InfoLabel02.Location = New System.Drawing.Point(460, 366)
        Me.InfoLabel02.Name = "InfoLabel02"
        Me.InfoLabel02.Size = New System.Drawing.Size(13, 13)
        Me.InfoLabel02.TabIndex = 72
        Me.InfoLabel02.Text = "eu"
        '
        'InfoLabel03
        '
        Me.InfoLabel03.AutoSize = True
        Me.InfoLabel03.Location = New System.Drawing.Point(496, 336)
        Me.InfoLabel03.Name = "InfoLabel03"
        Me.InfoLabel03.Size = New System.Drawing.Size(14, 13)
        Me.InfoLabel03.TabIndex = 71
        Me.InfoLabel03.Text = "s"
        '
        'InfoLabel04
        '
        Me.InfoLabel04.AutoSize = True
        Me.InfoLabel04.Location = New System.Drawing.Point(562, 336)
        Me.InfoLabel04.Name = "InfoLabel04"
        Me.InfoLabel04.Size = New System.Drawing.Size(14, 13)
        Me.InfoLabel04.TabIndex = 70
        Me.InfoLabel04.Text = "m"
        '
        'InfoLabel05
        '
        Me.InfoLabel05.AutoSize = True
        Me.InfoLabel05.Location = New System.Drawing.Point(460, 304)
        Me.InfoLabel05.Name = "InfoLabel05"
        Me.InfoLabel05.Size = New System.Drawing.Size(13, 13)
        Me.InfoLabel05.TabIndex = 65
        Me.InfoLabel05.Text = "tu"
        '
        'InfoLabel06
        '
        Me.InfoLabel06.AutoSize = True
        Me.InfoLabel06.Location = New System.Drawing.Point(460, 272)
        Me.InfoLabel06.Name = "InfoLabel06"
        Me.InfoLabel06.Size = New System.Drawing.Size(13, 13)
        Me.InfoLabel06.TabIndex = 64
        Me.InfoLabel06.Text = "eu"
        '
        'InfoLabel07
        '
        Me.InfoLabel07.AutoSize = True
        Me.InfoLabel07.Location = New System.Drawing.Point(496, 242)
        Me.InfoLabel07.Name = "InfoLabel07"
        Me.InfoLabel07.Size = New System.Drawing.Size(14, 13)
        Me.InfoLabel07.TabIndex = 63
        Me.InfoLabel07.Text = "s"
        '
        'InfoLabel08
        '
        Me.InfoLabel08.AutoSize = True
        Me.InfoLabel08.Location = New System.Drawing.Point(562, 242)
        Me.InfoLabel08.Name = "InfoLabel08"
        Me.InfoLabel08.Size = New System.Drawing.Size(14, 13)
        Me.InfoLabel08.TabIndex = 62
        Me.InfoLabel08.Text = "m"
        '
        'ActionButton01
        '
        Me.ActionButton01.Location = New System.Drawing.Point(268, 394)
        Me.ActionButton01.Name = "ActionButton01"
        Me.ActionButton01.Size = New System.Drawing.Size(67, 15)
        Me.ActionButton01.TabIndex = 61
        Me.ActionButton01.UseVisualStyleBackColor = True
        '
        'ActionButton02
        '
        Me.ActionButton02.Location = New System.Drawing.Point(268, 360)
        Me.ActionButton02.Name = "ActionButton02"
        Me.ActionButton02.Size = New System.Drawing.Size(67, 15)
        Me.ActionButton02.TabIndex = 60
        Me.ActionButton02.UseVisualStyleBackColor = True
        '
        'ActionButton03
        '
        Me.ActionButton03.Location = New System.Drawing.Point(195, 394)
        Me.ActionButton03.Name = "ActionButton03"
        Me.ActionButton03.Size = New System.Drawing.Size(67, 15)
        Me.ActionButton03.TabIndex = 59
        Me.ActionButton03.UseVisualStyleBackColor = True
        '
        'ActionButton04
        '
        Me.ActionButton04.Location = New System.Drawing.Point(195, 360)
        Me.ActionButton04.Name = "ActionButton04"
        Me.ActionButton04.Size = New System.Drawing.Size(67, 15)
        Me.ActionButton04.TabIndex = 58
        Me.ActionButton04.UseVisualStyleBackColor = True
        '
        'InfoLabel09
        '
        Me.InfoLabel09.AutoSize = True
        Me.InfoLabel09.Location = New System.Drawing.Point(181, 396)
        Me.InfoLabel09.Name = "InfoLabel09"
        Me.InfoLabel09.Size = New System.Drawing.Size(13, 13)
        Me.InfoLabel09.TabIndex = 57
        Me.InfoLabel09.Text = "tu"
        '
        'InfoLabel10
        '
        Me.InfoLabel10.AutoSize = True
        Me.InfoLabel10.Location = New System.Drawing.Point(181, 364)
        Me.InfoLabel10.Name = "InfoLabel10"
        Me.InfoLabel10.Size = New System.Drawing.Size(13, 13)
        Me.InfoLabel10.TabIndex = 56
        Me.InfoLabel10.Text = "eu"
        '
        'InfoLabel11
        '
        Me.InfoLabel11.AutoSize = True
        Me.InfoLabel11.Location = New System.Drawing.Point(217, 334)
        Me.InfoLabel11.Name = "InfoLabel11"
        Me.InfoLabel11.Size = New System.Drawing.Size(14, 13)
        Me.InfoLabel11.TabIndex = 55
        Me.InfoLabel11.Text = "s"
        '
        'InfoLabel12
        '
        Me.InfoLabel12.AutoSize = True
        Me.InfoLabel12.Location = New System.Drawing.Point(412, 321)
        Me.InfoLabel12.Name = "InfoLabel12"
        Me.InfoLabel12.Size = New System.Drawing.Size(37, 13)
        Me.InfoLabel12.TabIndex = 53
        Me.InfoLabel12.Text = "ideal"
        '
        'InfoLabel13
        '
        Me.InfoLabel13.AutoSize = True
        Me.InfoLabel13.Location = New System.Drawing.Point(406, 255)
        Me.InfoLabel13.Name = "InfoLabel13"
        Me.InfoLabel13.Size = New System.Drawing.Size(43, 13)
        Me.InfoLabel13.TabIndex = 52
        Me.InfoLabel13.Text = "impér."
        '
        'ActionButton05
        '
        Me.ActionButton05.Location = New System.Drawing.Point(269, 263)
        Me.ActionButton05.Name = "ActionButton05"
        Me.ActionButton05.Size = New System.Drawing.Size(67, 15)
        Me.ActionButton05.TabIndex = 50
        Me.ActionButton05.UseVisualStyleBackColor = True
        '
        'ActionButton06
        '
        Me.ActionButton06.Location = New System.Drawing.Point(196, 263)
        Me.ActionButton06.Name = "ActionButton06"
        Me.ActionButton06.Size = New System.Drawing.Size(67, 15)
        Me.ActionButton06.TabIndex = 48
        Me.ActionButton06.UseVisualStyleBackColor = True
        '
        'InfoLabel14
        '
        Me.InfoLabel14.AutoSize = True
        Me.InfoLabel14.Location = New System.Drawing.Point(182, 299)
        Me.InfoLabel14.Name = "InfoLabel14"
        Me.InfoLabel14.Size = New System.Drawing.Size(13, 13)
        Me.InfoLabel14.TabIndex = 47
        Me.InfoLabel14.Text = "tu"
        '
        'InfoLabel15
        '
        Me.InfoLabel15.AutoSize = True
        Me.InfoLabel15.Location = New System.Drawing.Point(182, 267)
        Me.InfoLabel15.Name = "InfoLabel15"
        Me.InfoLabel15.Size = New System.Drawing.Size(13, 13)
        Me.InfoLabel15.TabIndex = 46
        Me.InfoLabel15.Text = "eu"
        '
        'InfoLabel16
        '
        Me.InfoLabel16.AutoSize = True
        Me.InfoLabel16.Location = New System.Drawing.Point(218, 237)
        Me.InfoLabel16.Name = "InfoLabel16"
        Me.InfoLabel16.Size = New System.Drawing.Size(14, 13)
        Me.InfoLabel16.TabIndex = 45
        Me.InfoLabel16.Text = "s"
        '
        'InfoLabel17
        '
        Me.InfoLabel17.AutoSize = True
        Me.InfoLabel17.Location = New System.Drawing.Point(284, 237)
        Me.InfoLabel17.Name = "InfoLabel17"
        Me.InfoLabel17.Size = New System.Drawing.Size(14, 13)
        Me.InfoLabel17.TabIndex = 44
        Me.InfoLabel17.Text = "m"
        '
        'InfoLabel18
        '
        Me.InfoLabel18.AutoSize = True
        Me.InfoLabel18.Location = New System.Drawing.Point(135, 321)
        Me.InfoLabel18.Name = "InfoLabel18"
        Me.InfoLabel18.Size = New System.Drawing.Size(37, 13)
        Me.InfoLabel18.TabIndex = 43
        Me.InfoLabel18.Text = "ideal"
        '
        'InfoLabel19
        '
        Me.InfoLabel19.AutoSize = True
        Me.InfoLabel19.Location = New System.Drawing.Point(135, 256)
        Me.InfoLabel19.Name = "InfoLabel19"
        Me.InfoLabel19.Size = New System.Drawing.Size(43, 13)
        Me.InfoLabel19.TabIndex = 42
        Me.InfoLabel19.Text = "impér."
        '
        'InfoLabel20
        '
        Me.InfoLabel20.AutoSize = True
        Me.InfoLabel20.Location = New System.Drawing.Point(481, 221)
        Me.InfoLabel20.Name = "InfoLabel20"
        Me.InfoLabel20.Size = New System.Drawing.Size(44, 13)
        Me.InfoLabel20.TabIndex = 41
        Me.InfoLabel20.Text = "Imperf."
        '
        'InfoLabel21
        '
        Me.InfoLabel21.AutoSize = True
        Me.InfoLabel21.Location = New System.Drawing.Point(235, 221)
        Me.InfoLabel21.Name = "InfoLabel21"
        Me.InfoLabel21.Size = New System.Drawing.Size(37, 13)
        Me.InfoLabel21.TabIndex = 40
        Me.InfoLabel21.Text = "Pres."
        '
        'InfoLabel22
        '
        Me.InfoLabel22.AutoSize = True
        Me.InfoLabel22.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoLabel22.Location = New System.Drawing.Point(324, 182)
        Me.InfoLabel22.Name = "InfoLabel22"
        Me.InfoLabel22.Size = New System.Drawing.Size(96, 24)
        Me.InfoLabel22.TabIndex = 39
        Me.InfoLabel22.Text = "Future"
        '
        'InfoLabel23
        '
        Me.InfoLabel23.AutoSize = True
        Me.InfoLabel23.Location = New System.Drawing.Point(521, 137)
        Me.InfoLabel23.Name = "InfoLabel23"
        Me.InfoLabel23.Size = New System.Drawing.Size(45, 13)
        Me.InfoLabel23.TabIndex = 38
        Me.InfoLabel23.Text = "Imperf."
        '
        'InfoLabel24
        '
        Me.InfoLabel24.AutoSize = True
        Me.InfoLabel24.Location = New System.Drawing.Point(506, 114)
        Me.InfoLabel24.Name = "InfoLabel24"
        Me.InfoLabel24.Size = New System.Drawing.Size(60, 13)
        Me.InfoLabel24.TabIndex = 37
        Me.InfoLabel24.Text = "Preterite"
        '
        'InfoLabel25
        '
        Me.InfoLabel25.AutoSize = True
        Me.InfoLabel25.Location = New System.Drawing.Point(528, 82)
        Me.InfoLabel25.Name = "InfoLabel25"
        Me.InfoLabel25.Size = New System.Drawing.Size(38, 13)
        Me.InfoLabel25.TabIndex = 36
        Me.InfoLabel25.Text = "Perfect"
        '
        'InfoLabel26
        '
        Me.InfoLabel26.AutoSize = True
        Me.InfoLabel26.Location = New System.Drawing.Point(520, 54)
        Me.InfoLabel26.Name = "InfoLabel26"
        Me.InfoLabel26.Size = New System.Drawing.Size(46, 13)
        Me.InfoLabel26.TabIndex = 35
        Me.InfoLabel26.Text = "Present"
        '
        'InfoLabel27
        '
        Me.InfoLabel27.AutoSize = True
        Me.InfoLabel27.Location = New System.Drawing.Point(656, 35)
        Me.InfoLabel27.Name = "InfoLabel27"
        Me.InfoLabel27.Size = New System.Drawing.Size(40, 13)
        Me.InfoLabel27.TabIndex = 32
        Me.InfoLabel27.Text = "subjun."
        '
        'InfoLabel28
        '
        Me.InfoLabel28.AutoSize = True
        Me.InfoLabel28.Location = New System.Drawing.Point(579, 35)
        Me.InfoLabel28.Name = "InfoLabel28"
        Me.InfoLabel28.Size = New System.Drawing.Size(42, 13)
        Me.InfoLabel28.TabIndex = 31
        Me.InfoLabel28.Text = "indica."
        '
        'ActionButton07
        '
        Me.ActionButton07.Location = New System.Drawing.Point(307, 94)
        Me.ActionButton07.Name = "ActionButton07"
        Me.ActionButton07.Size = New System.Drawing.Size(62, 13)
        Me.ActionButton07.TabIndex = 20
        Me.ActionButton07.UseVisualStyleBackColor = True
        '
        'ActionButton08
        '
        Me.ActionButton08.Location = New System.Drawing.Point(307, 65)
        Me.ActionButton08.Name = "ActionButton08"
        Me.ActionButton08.Size = New System.Drawing.Size(62, 13)
        Me.ActionButton08.TabIndex = 19
        Me.ActionButton08.UseVisualStyleBackColor = True
        '
        'InfoLabel29
        '
        Me.InfoLabel29.AutoSize = True
        Me.InfoLabel29.Location = New System.Drawing.Point(255, 123)
        Me.InfoLabel29.Name = "InfoLabel29"
        Me.InfoLabel29.Size = New System.Drawing.Size(41, 13)
        Me.InfoLabel29.TabIndex = 18
        Me.InfoLabel29.Text = "ideal 2"
        '
        'InfoLabel30
        '
        Me.InfoLabel30.AutoSize = True
        Me.InfoLabel30.Location = New System.Drawing.Point(254, 93)
        Me.InfoLabel30.Name = "InfoLabel30"
        Me.InfoLabel30.Size = New System.Drawing.Size(37, 13)
        Me.InfoLabel30.TabIndex = 17
        Me.InfoLabel30.Text = "ideal"
        '
        'InfoLabel31
        '
        Me.InfoLabel31.AutoSize = True
        Me.InfoLabel31.Location = New System.Drawing.Point(253, 65)
        Me.InfoLabel31.Name = "InfoLabel31"
        Me.InfoLabel31.Size = New System.Drawing.Size(43, 13)
        Me.InfoLabel31.TabIndex = 16
        Me.InfoLabel31.Text = "impér."
        '
        'InfoLabel32
        '
        Me.InfoLabel32.AutoSize = True
        Me.InfoLabel32.Location = New System.Drawing.Point(400, 38)
        Me.InfoLabel32.Name = "InfoLabel32"
        Me.InfoLabel32.Size = New System.Drawing.Size(44, 13)
        Me.InfoLabel32.TabIndex = 15
        Me.InfoLabel32.Text = "Imperf."
        '
        'ContentPanel01
        '
        Me.ContentPanel01.Controls.Add(Me.ResultLabel3)
        Me.ContentPanel01.Controls.Add(Me.ResultLabel4)
        Me.ContentPanel01.Controls.Add(Me.InfoLabel01)
        Me.ContentPanel01.Controls.Add(Me.InfoLabel02)
        Me.ContentPanel01.Controls.Add(Me.InfoLabel03)
        Me.ContentPanel01.Controls.Add(Me.InfoLabel04)
        Me.ContentPanel01.Controls.Add(Me.InfoLabel05)
        Me.ContentPanel01.Controls.Add(Me.InfoLabel06)
        Me.ContentPanel01.Controls.Add(Me.InfoLabel07)
        Me.ContentPanel01.Controls.Add(Me.InfoLabel08)
        Me.ContentPanel01.Controls.Add(Me.ActionButton01)
        Me.ContentPanel01.Controls.Add(Me.ActionButton02)
        Me.ContentPanel01.Controls.Add(Me.ActionButton03)
        Me.ContentPanel01.Controls.Add(Me.ActionButton04)
        Me.ContentPanel01.Controls.Add(Me.InfoLabel09)
        Me.ContentPanel01.Controls.Add(Me.InfoLabel10)
        Me.ContentPanel01.Controls.Add(Me.InfoLabel11)
        Me.ContentPanel01.Controls.Add(Me.InfoLabel33)
        Me.ContentPanel01.Controls.Add(Me.InfoLabel12)
        Me.ContentPanel01.Controls.Add(Me.InfoLabel13)
        Me.ContentPanel01.Controls.Add(Me.ActionButton05)
        Me.ContentPanel01.Controls.Add(Me.ActionButton06)
        Me.ContentPanel01.Controls.Add(Me.InfoLabel14)
        Me.ContentPanel01.Controls.Add(Me.InfoLabel15)
        Me.ContentPanel01.Controls.Add(Me.InfoLabel16)
        Me.ContentPanel01.Controls.Add(Me.InfoLabel17)
        Me.ContentPanel01.Controls.Add(Me.InfoLabel18)
        Me.ContentPanel01.Controls.Add(Me.InfoLabel19)
        Me.ContentPanel01.Controls.Add(Me.InfoLabel20)
        Me.ContentPanel01.Controls.Add(Me.InfoLabel21)
        Me.ContentPanel01.Controls.Add(Me.InfoLabel22)
        Me.ContentPanel01.Controls.Add(Me.InfoLabel23)
        Me.ContentPanel01.Controls.Add(Me.InfoLabel24)
        Me.ContentPanel01.Controls.Add(Me.InfoLabel25)
        Me.ContentPanel01.Controls.Add(Me.InfoLabel26)
        Me.ContentPanel01.Controls.Add(Me.InfoLabel27)
        Me.ContentPanel01.Controls.Add(Me.InfoLabel28)
        Me.ContentPanel01.Controls.Add(Me.ActionButton07)
        Me.ContentPanel01.Controls.Add(Me.ActionButton08)
        Me.ContentPanel01.Controls.Add(Me.InfoLabel29)
        Me.ContentPanel01.Controls.Add(Me.InfoLabel30)
        Me.ContentPanel01.Controls.Add(Me.InfoLabel31)
        Me.ContentPanel01.Controls.Add(Me.InfoLabel32)
        Me.ContentPanel01.Controls.Add(Me.InfoLabel34)
        Me.ContentPanel01.Controls.Add(Me.ActionButton09)
        Me.ContentPanel01.Controls.Add(Me.ActionButton10)
        Me.ContentPanel01.Controls.Add(Me.ActionButton11)
        Me.ContentPanel01.Controls.Add(Me.InfoLabel35)
        Me.ContentPanel01.Controls.Add(Me.InfoLabel36)
        Me.ContentPanel01.Controls.Add(Me.InfoLabel37)
        Me.ContentPanel01.Controls.Add(Me.InfoLabel38)
        Me.ContentPanel01.Controls.Add(Me.InfoLabel39)
        Me.ContentPanel01.Controls.Add(Me.InfoLabel40)
        Me.ContentPanel01.Controls.Add(Me.InfoLabel41)
        Me.ContentPanel01.Controls.Add(Me.InfoLabel42)
        Me.ContentPanel01.Location = New System.Drawing.Point(130, 76)
        Me.ContentPanel01.Name = "ContentPanel01"
        Me.ContentPanel01.Size = New System.Drawing.Size(740, 417)
        Me.ContentPanel01.TabIndex = 49
        '
        'ResultLabel3
        '
        Me.ResultLabel3.AutoSize = True
        Me.ResultLabel3.Location = New System.Drawing.Point(313, 214)
        Me.ResultLabel3.Name = "ResultLabel3"
        Me.ResultLabel3.Size = New System.Drawing.Size(119, 13)
        Me.ResultLabel3.TabIndex = 74
        Me.ResultLabel3.Text = "(vous avez résidé)"
        '
        'ResultLabel4
        '
        Me.ResultLabel4.AutoSize = True
        Me.ResultLabel4.Location = New System.Drawing.Point(589, 101)
        Me.ResultLabel4.Name = "ResultLabel4"
        Me.ResultLabel4.Size = New System.Drawing.Size(107, 13)
        Me.ResultLabel4.TabIndex = 53
        Me.ResultLabel4.Text = "(vous résidiez)"
        '
        'InfoLabel33
        '
        Me.InfoLabel33.AutoSize = True
        Me.InfoLabel33.Location = New System.Drawing.Point(283, 334)
        Me.InfoLabel33.Name = "InfoLabel33"
        Me.InfoLabel33.Size = New System.Drawing.Size(14, 13)
        Me.InfoLabel33.TabIndex = 54
        Me.InfoLabel33.Text = "m"
        '
        'InfoLabel34
        '
        Me.InfoLabel34.AutoSize = True
        Me.InfoLabel34.Location = New System.Drawing.Point(327, 38)
        Me.InfoLabel34.Name = "InfoLabel34"
        Me.InfoLabel34.Size = New System.Drawing.Size(37, 13)
        Me.InfoLabel34.TabIndex = 14
        Me.InfoLabel34.Text = "Pres."
        '
        'ActionButton09
        '
        Me.ActionButton09.Location = New System.Drawing.Point(58, 122)
        Me.ActionButton09.Name = "ActionButton09"
        Me.ActionButton09.Size = New System.Drawing.Size(62, 13)
        Me.ActionButton09.TabIndex = 13
        Me.ActionButton09.UseVisualStyleBackColor = True
        '
        'ActionButton10
        '
        Me.ActionButton10.Location = New System.Drawing.Point(58, 91)
        Me.ActionButton10.Name = "ActionButton10"
        Me.ActionButton10.Size = New System.Drawing.Size(62, 13)
        Me.ActionButton10.TabIndex = 9
        Me.ActionButton10.UseVisualStyleBackColor = True
        '
        'ActionButton11
        '
        Me.ActionButton11.Location = New System.Drawing.Point(58, 62)
        Me.ActionButton11.Name = "ActionButton11"
        Me.ActionButton11.Size = New System.Drawing.Size(62, 13)
        Me.ActionButton11.TabIndex = 8
        Me.ActionButton11.UseVisualStyleBackColor = True
        '
        'InfoLabel35
        '
        Me.InfoLabel35.AutoSize = True
        Me.InfoLabel35.Location = New System.Drawing.Point(6, 120)
        Me.InfoLabel35.Name = "InfoLabel35"
        Me.InfoLabel35.Size = New System.Drawing.Size(41, 13)
        Me.InfoLabel35.TabIndex = 7
        Me.InfoLabel35.Text = "ideal 2"
        '
        'InfoLabel36
        '
        Me.InfoLabel36.AutoSize = True
        Me.InfoLabel36.Location = New System.Drawing.Point(5, 90)
        Me.InfoLabel36.Name = "InfoLabel36"
        Me.InfoLabel36.Size = New System.Drawing.Size(37, 13)
        Me.InfoLabel36.TabIndex = 6
        Me.InfoLabel36.Text = "ideal"
        '
        'InfoLabel37
        '
        Me.InfoLabel37.AutoSize = True
        Me.InfoLabel37.Location = New System.Drawing.Point(6, 62)
        Me.InfoLabel37.Name = "InfoLabel37"
        Me.InfoLabel37.Size = New System.Drawing.Size(43, 13)
        Me.InfoLabel37.TabIndex = 5
        Me.InfoLabel37.Text = "impér."
        '
        'InfoLabel38
        '
        Me.InfoLabel38.AutoSize = True
        Me.InfoLabel38.Location = New System.Drawing.Point(151, 35)
        Me.InfoLabel38.Name = "InfoLabel38"
        Me.InfoLabel38.Size = New System.Drawing.Size(44, 13)
        Me.InfoLabel38.TabIndex = 4
        Me.InfoLabel38.Text = "Imperf."
        '
        'InfoLabel39
        '
        Me.InfoLabel39.AutoSize = True
        Me.InfoLabel39.Location = New System.Drawing.Point(78, 35)
        Me.InfoLabel39.Name = "InfoLabel39"
        Me.InfoLabel39.Size = New System.Drawing.Size(37, 13)
        Me.InfoLabel39.TabIndex = 3
        Me.InfoLabel39.Text = "Pres."
        '
        'InfoLabel40
        '
        Me.InfoLabel40.AutoSize = True
        Me.InfoLabel40.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoLabel40.Location = New System.Drawing.Point(552, 7)
        Me.InfoLabel40.Name = "InfoLabel40"
        Me.InfoLabel40.Size = New System.Drawing.Size(176, 24)
        Me.InfoLabel40.TabIndex = 2
        Me.InfoLabel40.Text = "present perfect"
        '
        'InfoLabel41
        '
        Me.InfoLabel41.AutoSize = True
        Me.InfoLabel41.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoLabel41.Location = New System.Drawing.Point(323, 7)
        Me.InfoLabel41.Name = "InfoLabel41"
        Me.InfoLabel41.Size = New System.Drawing.Size(95, 24)
        Me.InfoLabel41.TabIndex = 1
        Me.InfoLabel41.Text = "imperfect"
        '
        'InfoLabel42
        '
        Me.InfoLabel42.AutoSize = True
        Me.InfoLabel42.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoLabel42.Location = New System.Drawing.Point(86, 7)
        Me.InfoLabel42.Name = "InfoLabel42"
        Me.InfoLabel42.Size = New System.Drawing.Size(78, 24)
        Me.InfoLabel42.TabIndex = 0
        Me.InfoLabel42.Text = "present"
        '
        'ActionButton12
        '
        Me.ActionButton12.Location = New System.Drawing.Point(224, 437)
        Me.ActionButton12.Name = "ActionButton12"
        Me.ActionButton12.Size = New System.Drawing.Size(55, 14)
        Me.ActionButton12.TabIndex = 32
        Me.ActionButton12.UseVisualStyleBackColor = True
        '
        'ActionButton13
        '
        Me.ActionButton13.Location = New System.Drawing.Point(224, 359)
        Me.ActionButton13.Name = "ActionButton13"
        Me.ActionButton13.Size = New System.Drawing.Size(55, 14)
        Me.ActionButton13.TabIndex = 32
        Me.ActionButton13.UseVisualStyleBackColor = True
        '
        'ActionButton14
        '
        Me.ActionButton14.Location = New System.Drawing.Point(71, 437)
        Me.ActionButton14.Name = "ActionButton14"
        Me.ActionButton14.Size = New System.Drawing.Size(55, 14)
        Me.ActionButton14.TabIndex = 27
        Me.ActionButton14.UseVisualStyleBackColor = True
        '
        'ActionButton15
        '
        Me.ActionButton15.Location = New System.Drawing.Point(224, 281)
        Me.ActionButton15.Name = "ActionButton15"
        Me.ActionButton15.Size = New System.Drawing.Size(55, 14)
        Me.ActionButton15.TabIndex = 32
        Me.ActionButton15.UseVisualStyleBackColor = True
        '
        'ActionButton16
        '
        Me.ActionButton16.Location = New System.Drawing.Point(224, 460)
        Me.ActionButton16.Name = "ActionButton16"
        Me.ActionButton16.Size = New System.Drawing.Size(55, 14)
        Me.ActionButton16.TabIndex = 33
        Me.ActionButton16.UseVisualStyleBackColor = True
        '
        'ActionButton17
        '
        Me.ActionButton17.Location = New System.Drawing.Point(71, 359)
        Me.ActionButton17.Name = "ActionButton17"
        Me.ActionButton17.Size = New System.Drawing.Size(55, 14)
        Me.ActionButton17.TabIndex = 27
        Me.ActionButton17.UseVisualStyleBackColor = True
        '
        'ActionButton18
        '
        Me.ActionButton18.Location = New System.Drawing.Point(71, 460)
        Me.ActionButton18.Name = "ActionButton18"
        Me.ActionButton18.Size = New System.Drawing.Size(55, 14)
        Me.ActionButton18.TabIndex = 29
        Me.ActionButton18.UseVisualStyleBackColor = True
        '
        'ActionButton19
        '
        Me.ActionButton19.Location = New System.Drawing.Point(224, 203)
        Me.ActionButton19.Name = "ActionButton19"
        Me.ActionButton19.Size = New System.Drawing.Size(55, 14)
        Me.ActionButton19.TabIndex = 32
        Me.ActionButton19.UseVisualStyleBackColor = True
        '
        'ContentPanel02
        '
        Me.ContentPanel02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ContentPanel02.Controls.Add(Me.ActionButton20)
        Me.ContentPanel02.Controls.Add(Me.ActionButton21)
        Me.ContentPanel02.Controls.Add(Me.ActionButton22)
        Me.ContentPanel02.Controls.Add(Me.CellButton02)
        Me.ContentPanel02.Controls.Add(Me.CellButton03)
        Me.ContentPanel02.Controls.Add(Me.CellButton04)
        Me.ContentPanel02.Controls.Add(Me.CellButton05)
        Me.ContentPanel02.Controls.Add(Me.CellButton06)
        Me.ContentPanel02.Controls.Add(Me.CellButton07)
        Me.ContentPanel02.Controls.Add(Me.CaptionLabel01)
        Me.ContentPanel02.Controls.Add(Me.CaptionLabel02)
        Me.ContentPanel02.Controls.Add(Me.CellButton08)
        Me.ContentPanel02.Controls.Add(Me.CaptionLabel03)
        Me.ContentPanel02.Controls.Add(Me.CellButton09)
        Me.ContentPanel02.Controls.Add(Me.CaptionLabel04)
        Me.ContentPanel02.Controls.Add(Me.CellButton10)
        Me.ContentPanel02.Controls.Add(Me.CaptionLabel05)
        Me.ContentPanel02.Controls.Add(Me.CellButton11)
        Me.ContentPanel02.Controls.Add(Me.CaptionLabel06)
        Me.ContentPanel02.Controls.Add(Me.CellButton12)
        Me.ContentPanel02.Controls.Add(Me.CaptionLabel07)
        Me.ContentPanel02.Controls.Add(Me.CaptionLabel08)
        Me.ContentPanel02.Controls.Add(Me.CellButton13)
        Me.ContentPanel02.Controls.Add(Me.CaptionLabel09)
        Me.ContentPanel02.Controls.Add(Me.CaptionLabel10)
        Me.ContentPanel02.Controls.Add(Me.CellButton14)
        Me.ContentPanel02.Controls.Add(Me.CellButton15)
        Me.ContentPanel02.Controls.Add(Me.CellButton16)
        Me.ContentPanel02.Controls.Add(Me.CellButton17)
        Me.ContentPanel02.Controls.Add(Me.CellButton18)
        Me.ContentPanel02.Controls.Add(Me.CellButton19)
        Me.ContentPanel02.Controls.Add(Me.CellButton20)
        Me.ContentPanel02.Controls.Add(Me.CaptionLabel11)
        Me.ContentPanel02.Controls.Add(Me.CaptionLabel12)
        Me.ContentPanel02.Controls.Add(Me.CaptionLabel13)
        Me.ContentPanel02.Controls.Add(Me.CaptionLabel14)
        Me.ContentPanel02.Controls.Add(Me.CaptionLabel15)
        Me.ContentPanel02.Controls.Add(Me.CaptionLabel16)
        Me.ContentPanel02.Controls.Add(Me.CaptionLabel17)
        Me.ContentPanel02.Controls.Add(Me.CaptionLabel18)
        Me.ContentPanel02.Controls.Add(Me.CaptionLabel19)
        Me.ContentPanel02.Controls.Add(Me.CellButton21)
        Me.ContentPanel02.Controls.Add(Me.CaptionLabel20)
        Me.ContentPanel02.Controls.Add(Me.CaptionLabel21)
        Me.ContentPanel02.Controls.Add(Me.CellButton22)
        Me.ContentPanel02.Controls.Add(Me.CaptionLabel22)
        Me.ContentPanel02.Controls.Add(Me.CaptionLabel23)
        Me.ContentPanel02.Controls.Add(Me.CaptionLabel24)
        Me.ContentPanel02.Controls.Add(Me.CaptionLabel25)
        Me.ContentPanel02.Location = New System.Drawing.Point(142, 23)
        Me.ContentPanel02.Name = "ContentPanel02"
        Me.ContentPanel02.Size = New System.Drawing.Size(359, 499)
        Me.ContentPanel02.TabIndex = 42
        '
        'ActionButton20
        '
        Me.ActionButton20.Location = New System.Drawing.Point(224, 359)
        Me.ActionButton20.Name = "ActionButton20"
        Me.ActionButton20.Size = New System.Drawing.Size(55, 14)
        Me.ActionButton20.TabIndex = 32
        Me.ActionButton20.UseVisualStyleBackColor = True
        '
        'ActionButton21
        '
        Me.ActionButton21.Location = New System.Drawing.Point(224, 281)
        Me.ActionButton21.Name = "ActionButton21"
        Me.ActionButton21.Size = New System.Drawing.Size(55, 14)
        Me.ActionButton21.TabIndex = 32
        Me.ActionButton21.UseVisualStyleBackColor = True
        '
        'ActionButton22
        '
        Me.ActionButton22.Location = New System.Drawing.Point(71, 359)
        Me.ActionButton22.Name = "ActionButton22"
        Me.ActionButton22.Size = New System.Drawing.Size(55, 14)
        Me.ActionButton22.TabIndex = 27
        Me.ActionButton22.UseVisualStyleBackColor = True
        '
        'CellButton02
        '
        Me.CellButton02.Location = New System.Drawing.Point(224, 382)
        Me.CellButton02.Name = "CellButton02"
        Me.CellButton02.Size = New System.Drawing.Size(55, 14)
        Me.CellButton02.TabIndex = 33
        Me.CellButton02.UseVisualStyleBackColor = True
        '
        'CellButton03
        '
        Me.CellButton03.Location = New System.Drawing.Point(71, 281)
        Me.CellButton03.Name = "CellButton03"
        Me.CellButton03.Size = New System.Drawing.Size(55, 14)
        Me.CellButton03.TabIndex = 27
        Me.CellButton03.UseVisualStyleBackColor = True
        '
        'CellButton04
        '
        Me.CellButton04.Location = New System.Drawing.Point(71, 382)
        Me.CellButton04.Name = "CellButton04"
        Me.CellButton04.Size = New System.Drawing.Size(55, 14)
        Me.CellButton04.TabIndex = 29
        Me.CellButton04.UseVisualStyleBackColor = True
        '
        'CellButton05
        '
        Me.CellButton05.Location = New System.Drawing.Point(224, 125)
        Me.CellButton05.Name = "CellButton05"
        Me.CellButton05.Size = New System.Drawing.Size(55, 14)
        Me.CellButton05.TabIndex = 32
        Me.CellButton05.UseVisualStyleBackColor = True
        '
        'CellButton06
        '
        Me.CellButton06.Location = New System.Drawing.Point(224, 338)
        Me.CellButton06.Name = "CellButton06"
        Me.CellButton06.Size = New System.Drawing.Size(55, 14)
        Me.CellButton06.TabIndex = 31
        Me.CellButton06.UseVisualStyleBackColor = True
        '
        'CellButton07
        '
        Me.CellButton07.Location = New System.Drawing.Point(224, 304)
        Me.CellButton07.Name = "CellButton07"
        Me.CellButton07.Size = New System.Drawing.Size(55, 14)
        Me.CellButton07.TabIndex = 33
        Me.CellButton07.UseVisualStyleBackColor = True
        '
        'CaptionLabel01
        '
        Me.CaptionLabel01.AutoSize = True
        Me.CaptionLabel01.Location = New System.Drawing.Point(43, 338)
        Me.CaptionLabel01.Name = "CaptionLabel01"
        Me.CaptionLabel01.Size = New System.Drawing.Size(13, 13)
        Me.CaptionLabel01.TabIndex = 25
        Me.CaptionLabel01.Text = StringLookup.ac(-351149489)
        '
        'CaptionLabel02
        '
        Me.CaptionLabel02.AutoSize = True
        Me.CaptionLabel02.Location = New System.Drawing.Point(43, 360)
        Me.CaptionLabel02.Name = "CaptionLabel02"
        Me.CaptionLabel02.Size = New System.Drawing.Size(13, 13)
        Me.CaptionLabel02.TabIndex = 28
        Me.CaptionLabel02.Text = "eu"
        '
        'CellButton08
        '
        Me.CellButton08.Location = New System.Drawing.Point(71, 304)
        Me.CellButton08.Name = "CellButton08"
        Me.CellButton08.Size = New System.Drawing.Size(55, 14)
        Me.CellButton08.TabIndex = 29
        Me.CellButton08.UseVisualStyleBackColor = True
        '
        'CaptionLabel03
        '
        Me.CaptionLabel03.AutoSize = True
        Me.CaptionLabel03.Location = New System.Drawing.Point(43, 382)
        Me.CaptionLabel03.Name = "CaptionLabel03"
        Me.CaptionLabel03.Size = New System.Drawing.Size(13, 13)
        Me.CaptionLabel03.TabIndex = 30
        Me.CaptionLabel03.Text = "tu"
        '
        'CellButton09
        '
        Me.CellButton09.Location = New System.Drawing.Point(224, 47)
        Me.CellButton09.Name = "CellButton09"
        Me.CellButton09.Size = New System.Drawing.Size(55, 14)
        Me.CellButton09.TabIndex = 20
        Me.CellButton09.UseVisualStyleBackColor = True
        '
        'CaptionLabel04
        '
        Me.CaptionLabel04.AutoSize = True
        Me.CaptionLabel04.Location = New System.Drawing.Point(247, 318)
        Me.CaptionLabel04.Name = "CaptionLabel04"
        Me.CaptionLabel04.Size = New System.Drawing.Size(14, 13)
        Me.CaptionLabel04.TabIndex = 34
        Me.CaptionLabel04.Text = "m"
        '
        'CellButton10
        '
        Me.CellButton10.Location = New System.Drawing.Point(224, 260)
        Me.CellButton10.Name = "CellButton10"
        Me.CellButton10.Size = New System.Drawing.Size(55, 14)
        Me.CellButton10.TabIndex = 31
        Me.CellButton10.UseVisualStyleBackColor = True
        '
        'CaptionLabel05
        '
        Me.CaptionLabel05.AutoSize = True
        Me.CaptionLabel05.Location = New System.Drawing.Point(92, 321)
        Me.CaptionLabel05.Name = "CaptionLabel05"
        Me.CaptionLabel05.Size = New System.Drawing.Size(14, 13)
        Me.CaptionLabel05.TabIndex = 26
        Me.CaptionLabel05.Text = "s"
        '
        'CellButton11
        '
        Me.CellButton11.Location = New System.Drawing.Point(71, 338)
        Me.CellButton11.Name = "CellButton11"
        Me.CellButton11.Size = New System.Drawing.Size(55, 14)
        Me.CellButton11.TabIndex = 24
        Me.CellButton11.UseVisualStyleBackColor = True
        '
        'CaptionLabel06
        '
        Me.CaptionLabel06.AutoSize = True
        Me.CaptionLabel06.Location = New System.Drawing.Point(43, 260)
        Me.CaptionLabel06.Name = "CaptionLabel06"
        Me.CaptionLabel06.Size = New System.Drawing.Size(13, 13)
        Me.CaptionLabel06.TabIndex = 25
        Me.CaptionLabel06.Text = StringLookup.ac(-351149489)
        '
        'CellButton12
        '
        Me.CellButton12.Location = New System.Drawing.Point(71, 125)
        Me.CellButton12.Name = "CellButton12"
        Me.CellButton12.Size = New System.Drawing.Size(55, 14)
        Me.CellButton12.TabIndex = 27
        Me.CellButton12.UseVisualStyleBackColor = True
        '
        'CaptionLabel07
        '
        Me.CaptionLabel07.AutoSize = True
        Me.CaptionLabel07.Location = New System.Drawing.Point(43, 282)
        Me.CaptionLabel07.Name = "CaptionLabel07"
        Me.CaptionLabel07.Size = New System.Drawing.Size(13, 13)
        Me.CaptionLabel07.TabIndex = 28
        Me.CaptionLabel07.Text = "eu"
        '
        'CaptionLabel08
        '
        Me.CaptionLabel08.AutoSize = True
        Me.CaptionLabel08.Location = New System.Drawing.Point(43, 304)
        Me.CaptionLabel08.Name = "CaptionLabel08"
        Me.CaptionLabel08.Size = New System.Drawing.Size(13, 13)
        Me.CaptionLabel08.TabIndex = 30
        Me.CaptionLabel08.Text = "tu"
        '
        'CellButton13
        '
        Me.CellButton13.Location = New System.Drawing.Point(71, 47)
        Me.CellButton13.Name = "CellButton13"
        Me.CellButton13.Size = New System.Drawing.Size(55, 14)
        Me.CellButton13.TabIndex = 17
        Me.CellButton13.UseVisualStyleBackColor = True
        '
        'CaptionLabel09
        '
        Me.CaptionLabel09.AutoSize = True
        Me.CaptionLabel09.Location = New System.Drawing.Point(247, 240)
        Me.CaptionLabel09.Name = "CaptionLabel09"
        Me.CaptionLabel09.Size = New System.Drawing.Size(14, 13)
        Me.CaptionLabel09.TabIndex = 34
        Me.CaptionLabel09.Text = "m"
        '
        'CaptionLabel10
        '
        Me.CaptionLabel10.AutoSize = True
        Me.CaptionLabel10.Location = New System.Drawing.Point(92, 243)
        Me.CaptionLabel10.Name = "CaptionLabel10"
        Me.CaptionLabel10.Size = New System.Drawing.Size(14, 13)
        Me.CaptionLabel10.TabIndex = 26
        Me.CaptionLabel10.Text = "s"
        '
        'CellButton14
        '
        Me.CellButton14.Location = New System.Drawing.Point(71, 260)
        Me.CellButton14.Name = "CellButton14"
        Me.CellButton14.Size = New System.Drawing.Size(55, 14)
        Me.CellButton14.TabIndex = 24
        Me.CellButton14.UseVisualStyleBackColor = True
        '
        'CellButton15
        '
        Me.CellButton15.Location = New System.Drawing.Point(224, 148)
        Me.CellButton15.Name = "CellButton15"
        Me.CellButton15.Size = New System.Drawing.Size(55, 14)
        Me.CellButton15.TabIndex = 33
        Me.CellButton15.UseVisualStyleBackColor = True
        '
        'CellButton16
        '
        Me.CellButton16.Location = New System.Drawing.Point(224, 70)
        Me.CellButton16.Name = "CellButton16"
        Me.CellButton16.Size = New System.Drawing.Size(55, 14)
        Me.CellButton16.TabIndex = 21
        Me.CellButton16.UseVisualStyleBackColor = True
        '
        'CellButton17
        '
        Me.CellButton17.Location = New System.Drawing.Point(71, 148)
        Me.CellButton17.Name = "CellButton17"
        Me.CellButton17.Size = New System.Drawing.Size(55, 14)
        Me.CellButton17.TabIndex = 29
        Me.CellButton17.UseVisualStyleBackColor = True
        '
        'CellButton18
        '
        Me.CellButton18.Location = New System.Drawing.Point(71, 70)
        Me.CellButton18.Name = "CellButton18"
        Me.CellButton18.Size = New System.Drawing.Size(55, 14)
        Me.CellButton18.TabIndex = 18
        Me.CellButton18.UseVisualStyleBackColor = True
        '
        'CellButton19
        '
        Me.CellButton19.Location = New System.Drawing.Point(224, 104)
        Me.CellButton19.Name = "CellButton19"
        Me.CellButton19.Size = New System.Drawing.Size(55, 14)
        Me.CellButton19.TabIndex = 31
        Me.CellButton19.UseVisualStyleBackColor = True
        '
        'CellButton20
        '
        Me.CellButton20.Location = New System.Drawing.Point(224, 26)
        Me.CellButton20.Name = "CellButton20"
        Me.CellButton20.Size = New System.Drawing.Size(55, 14)
        Me.CellButton20.TabIndex = 19
        Me.CellButton20.UseVisualStyleBackColor = True
        '
        'CaptionLabel11
        '
        Me.CaptionLabel11.AutoSize = True
        Me.CaptionLabel11.Location = New System.Drawing.Point(43, 104)
        Me.CaptionLabel11.Name = "CaptionLabel11"
        Me.CaptionLabel11.Size = New System.Drawing.Size(13, 13)
        Me.CaptionLabel11.TabIndex = 25
        Me.CaptionLabel11.Text = StringLookup.ac(-351149489)
        '
        'CaptionLabel12
        '
        Me.CaptionLabel12.AutoSize = True
        Me.CaptionLabel12.Location = New System.Drawing.Point(43, 26)
        Me.CaptionLabel12.Name = "CaptionLabel12"
        Me.CaptionLabel12.Size = New System.Drawing.Size(13, 13)
        Me.CaptionLabel12.TabIndex = 17
        Me.CaptionLabel12.Text = StringLookup.ac(-351149489)
        '
        'CaptionLabel13
        '
        Me.CaptionLabel13.AutoSize = True
        Me.CaptionLabel13.Location = New System.Drawing.Point(43, 126)
        Me.CaptionLabel13.Name = "CaptionLabel13"
        Me.CaptionLabel13.Size = New System.Drawing.Size(13, 13)
        Me.CaptionLabel13.TabIndex = 28
        Me.CaptionLabel13.Text = "eu"
        '
        'CaptionLabel14
        '
        Me.CaptionLabel14.AutoSize = True
        Me.CaptionLabel14.Location = New System.Drawing.Point(43, 48)
        Me.CaptionLabel14.Name = "CaptionLabel14"
        Me.CaptionLabel14.Size = New System.Drawing.Size(13, 13)
        Me.CaptionLabel14.TabIndex = 18
        Me.CaptionLabel14.Text = "eu"
        '
        'CaptionLabel15
        '
        Me.CaptionLabel15.AutoSize = True
        Me.CaptionLabel15.Location = New System.Drawing.Point(43, 148)
        Me.CaptionLabel15.Name = "CaptionLabel15"
        Me.CaptionLabel15.Size = New System.Drawing.Size(13, 13)
        Me.CaptionLabel15.TabIndex = 30
        Me.CaptionLabel15.Text = "tu"
        '
        'CaptionLabel16
        '
        Me.CaptionLabel16.AutoSize = True
        Me.CaptionLabel16.Location = New System.Drawing.Point(43, 70)
        Me.CaptionLabel16.Name = "CaptionLabel16"
        Me.CaptionLabel16.Size = New System.Drawing.Size(13, 13)
        Me.CaptionLabel16.TabIndex = 19
        Me.CaptionLabel16.Text = "tu"
        '
        'CaptionLabel17
        '
        Me.CaptionLabel17.AutoSize = True
        Me.CaptionLabel17.Location = New System.Drawing.Point(247, 84)
        Me.CaptionLabel17.Name = "CaptionLabel17"
        Me.CaptionLabel17.Size = New System.Drawing.Size(14, 13)
        Me.CaptionLabel17.TabIndex = 34
        Me.CaptionLabel17.Text = "m"
        '
        'CaptionLabel18
        '
        Me.CaptionLabel18.AutoSize = True
        Me.CaptionLabel18.Location = New System.Drawing.Point(247, 6)
        Me.CaptionLabel18.Name = "CaptionLabel18"
        Me.CaptionLabel18.Size = New System.Drawing.Size(14, 13)
        Me.CaptionLabel18.TabIndex = 23
        Me.CaptionLabel18.Text = "m"
        '
        'CaptionLabel19
        '
        Me.CaptionLabel19.AutoSize = True
        Me.CaptionLabel19.Location = New System.Drawing.Point(92, 87)
        Me.CaptionLabel19.Name = "CaptionLabel19"
        Me.CaptionLabel19.Size = New System.Drawing.Size(14, 13)
        Me.CaptionLabel19.TabIndex = 26
        Me.CaptionLabel19.Text = "s"
        '
        'CellButton21
        '
        Me.CellButton21.Location = New System.Drawing.Point(71, 104)
        Me.CellButton21.Name = "CellButton21"
        Me.CellButton21.Size = New System.Drawing.Size(55, 14)
        Me.CellButton21.TabIndex = 24
        Me.CellButton21.UseVisualStyleBackColor = True
        '
        'CaptionLabel20
        '
        Me.CaptionLabel20.AutoSize = True
        Me.CaptionLabel20.Location = New System.Drawing.Point(92, 9)
        Me.CaptionLabel20.Name = "CaptionLabel20"
        Me.CaptionLabel20.Size = New System.Drawing.Size(14, 13)
        Me.CaptionLabel20.TabIndex = 17
        Me.CaptionLabel20.Text = "s"
        '
        'CaptionLabel21
        '
        Me.CaptionLabel21.AutoSize = True
        Me.CaptionLabel21.Location = New System.Drawing.Point(2, 13)
        Me.CaptionLabel21.Name = "CaptionLabel21"
        Me.CaptionLabel21.Size = New System.Drawing.Size(43, 13)
        Me.CaptionLabel21.TabIndex = 17
        Me.CaptionLabel21.Text = "impér."
        '
        'CellButton22
        '
        Me.CellButton22.Location = New System.Drawing.Point(71, 26)
        Me.CellButton22.Name = "CellButton22"
        Me.CellButton22.Size = New System.Drawing.Size(55, 14)
        Me.CellButton22.TabIndex = 4
        Me.CellButton22.UseVisualStyleBackColor = True
        '
        'CaptionLabel22
        '
        Me.CaptionLabel22.AutoSize = True
        Me.CaptionLabel22.Location = New System.Drawing.Point(2, 84)
        Me.CaptionLabel22.Name = "CaptionLabel22"
        Me.CaptionLabel22.Size = New System.Drawing.Size(51, 13)
        Me.CaptionLabel22.TabIndex = 18
        Me.CaptionLabel22.Text = StringLookup.ac(-351148537)
        '
        'CaptionLabel23
        '
        Me.CaptionLabel23.AutoSize = True
        Me.CaptionLabel23.Location = New System.Drawing.Point(2, 239)
        Me.CaptionLabel23.Name = "CaptionLabel23"
        Me.CaptionLabel23.Size = New System.Drawing.Size(41, 13)
        Me.CaptionLabel23.TabIndex = 20
        Me.CaptionLabel23.Text = "ideal 2"
        '
        'CaptionLabel24
        '
        Me.CaptionLabel24.AutoSize = True
        Me.CaptionLabel24.Location = New System.Drawing.Point(2, 317)
        Me.CaptionLabel24.Name = "CaptionLabel24"
        Me.CaptionLabel24.Size = New System.Drawing.Size(55, 13)
        Me.CaptionLabel24.TabIndex = 21
        Me.CaptionLabel24.Text = StringLookup.ac(-351148335)
        '
        'CaptionLabel25
        '
        Me.CaptionLabel25.AutoSize = True
        Me.CaptionLabel25.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel25.Location = New System.Drawing.Point(141, 0)
        Me.CaptionLabel25.Name = "CaptionLabel25"
        Me.CaptionLabel25.Size = New System.Drawing.Size(71, 25)
        Me.CaptionLabel25.TabIndex = 12
        Me.CaptionLabel25.Text = "Pres."
        '
        'CellButton23
        '
        Me.CellButton23.Location = New System.Drawing.Point(224, 382)
        Me.CellButton23.Name = "CellButton23"
        Me.CellButton23.Size = New System.Drawing.Size(55, 14)
        Me.CellButton23.TabIndex = 33
        Me.CellButton23.UseVisualStyleBackColor = True
        '
        'CaptionLabel26
        '
        Me.CaptionLabel26.AutoSize = True
        Me.CaptionLabel26.Location = New System.Drawing.Point(43, 416)
        Me.CaptionLabel26.Name = "CaptionLabel26"
        Me.CaptionLabel26.Size = New System.Drawing.Size(13, 13)
        Me.CaptionLabel26.TabIndex = 25
        Me.CaptionLabel26.Text = StringLookup.ac(-351149489)
        '
        'CellButton24
        '
        Me.CellButton24.Location = New System.Drawing.Point(71, 281)
        Me.CellButton24.Name = "CellButton24"
        Me.CellButton24.Size = New System.Drawing.Size(55, 14)
        Me.CellButton24.TabIndex = 27
        Me.CellButton24.UseVisualStyleBackColor = True
        '
        'CaptionLabel27
        '
        Me.CaptionLabel27.AutoSize = True
        Me.CaptionLabel27.Location = New System.Drawing.Point(43, 438)
        Me.CaptionLabel27.Name = "CaptionLabel27"
        Me.CaptionLabel27.Size = New System.Drawing.Size(13, 13)
        Me.CaptionLabel27.TabIndex = 28
        Me.CaptionLabel27.Text = "eu"
        '
        'CellButton25
        '
        Me.CellButton25.Location = New System.Drawing.Point(71, 382)
        Me.CellButton25.Name = "CellButton25"
        Me.CellButton25.Size = New System.Drawing.Size(55, 14)
        Me.CellButton25.TabIndex = 29
        Me.CellButton25.UseVisualStyleBackColor = True
        '
        'CaptionLabel28
        '
        Me.CaptionLabel28.AutoSize = True
        Me.CaptionLabel28.Location = New System.Drawing.Point(43, 460)
        Me.CaptionLabel28.Name = "CaptionLabel28"
        Me.CaptionLabel28.Size = New System.Drawing.Size(13, 13)
        Me.CaptionLabel28.TabIndex = 30
        Me.CaptionLabel28.Text = "tu"
        '
        'CellButton26
        '
        Me.CellButton26.Location = New System.Drawing.Point(224, 125)
        Me.CellButton26.Name = "CellButton26"
        Me.CellButton26.Size = New System.Drawing.Size(55, 14)
        Me.CellButton26.TabIndex = 32
        Me.CellButton26.UseVisualStyleBackColor = True
        '
        'CaptionLabel29
        '
        Me.CaptionLabel29.AutoSize = True
        Me.CaptionLabel29.Location = New System.Drawing.Point(247, 396)
        Me.CaptionLabel29.Name = "CaptionLabel29"
        Me.CaptionLabel29.Size = New System.Drawing.Size(14, 13)
        Me.CaptionLabel29.TabIndex = 34
        Me.CaptionLabel29.Text = "m"
        '
        'CellButton27
        '
        Me.CellButton27.Location = New System.Drawing.Point(224, 338)
        Me.CellButton27.Name = "CellButton27"
        Me.CellButton27.Size = New System.Drawing.Size(55, 14)
        Me.CellButton27.TabIndex = 31
        Me.CellButton27.UseVisualStyleBackColor = True
        '
        'CaptionLabel30
        '
        Me.CaptionLabel30.AutoSize = True
        Me.CaptionLabel30.Location = New System.Drawing.Point(92, 399)
        Me.CaptionLabel30.Name = "CaptionLabel30"
        Me.CaptionLabel30.Size = New System.Drawing.Size(14, 13)
        Me.CaptionLabel30.TabIndex = 26
        Me.CaptionLabel30.Text = "s"
        '
        'CellButton28
        '
        Me.CellButton28.Location = New System.Drawing.Point(71, 416)
        Me.CellButton28.Name = "CellButton28"
        Me.CellButton28.Size = New System.Drawing.Size(55, 14)
        Me.CellButton28.TabIndex = 24
        Me.CellButton28.UseVisualStyleBackColor = True
        '
        'CellButton29
        '
        Me.CellButton29.Location = New System.Drawing.Point(224, 304)
        Me.CellButton29.Name = "CellButton29"
        Me.CellButton29.Size = New System.Drawing.Size(55, 14)
        Me.CellButton29.TabIndex = 33
        Me.CellButton29.UseVisualStyleBackColor = True
        '
        'CaptionLabel31
        '
        Me.CaptionLabel31.AutoSize = True
        Me.CaptionLabel31.Location = New System.Drawing.Point(43, 338)
        Me.CaptionLabel31.Name = "CaptionLabel31"
        Me.CaptionLabel31.Size = New System.Drawing.Size(13, 13)
        Me.CaptionLabel31.TabIndex = 25
        Me.CaptionLabel31.Text = StringLookup.ac(-351149489)
        '
        'CellButton30
        '
        Me.CellButton30.Location = New System.Drawing.Point(71, 203)
        Me.CellButton30.Name = "CellButton30"
        Me.CellButton30.Size = New System.Drawing.Size(55, 14)
        Me.CellButton30.TabIndex = 27
        Me.CellButton30.UseVisualStyleBackColor = True
        '
        'LinkLabel01
        '
        Me.LinkLabel01.AutoSize = True
        Me.LinkLabel01.Location = New System.Drawing.Point(135, 3)
        Me.LinkLabel01.Name = "LinkLabel01"
        Me.LinkLabel01.Size = New System.Drawing.Size(53, 13)
        Me.LinkLabel01.TabIndex = 45
        Me.LinkLabel01.TabStop = True
        Me.LinkLabel01.Text = StringLookup.ac(-351147217)
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(246, 546)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(383, 13)
        Me.LinkLabel1.TabIndex = 44
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = StringLookup.ac(-351147129)
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(246, 528)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(406, 13)
        Me.LinkLabel2.TabIndex = 43
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = StringLookup.ac(-351147401)
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.Location = New System.Drawing.Point(200, 3)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(63, 13)
        Me.LinkLabel3.TabIndex = 46
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = StringLookup.ac(-351147151)
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(224, 416)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(55, 14)
        Me.Button1.TabIndex = 31
        Me.Button1.UseVisualStyleBackColor = True
        '
        'LinkLabel4
        '
        Me.LinkLabel4.AutoSize = True
        Me.LinkLabel4.Location = New System.Drawing.Point(265, 3)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(240, 13)
        Me.LinkLabel4.TabIndex = 47
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Text = StringLookup.ac(-351147180)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(43, 360)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(13, 13)
        Me.Label1.TabIndex = 28
        Me.Label1.Text = "eu"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(71, 304)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(55, 14)
        Me.Button2.TabIndex = 29
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(43, 382)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(13, 13)
        Me.Label2.TabIndex = 30
        Me.Label2.Text = "tu"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(224, 47)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(55, 14)
        Me.Button3.TabIndex = 20
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.ActionButton12)
        Me.Panel1.Controls.Add(Me.ActionButton13)
        Me.Panel1.Controls.Add(Me.ActionButton14)
        Me.Panel1.Controls.Add(Me.ActionButton15)
        Me.Panel1.Controls.Add(Me.ActionButton16)
        Me.Panel1.Controls.Add(Me.ActionButton17)
        Me.Panel1.Controls.Add(Me.ActionButton18)
        Me.Panel1.Controls.Add(Me.ActionButton19)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.CellButton23)
        Me.Panel1.Controls.Add(Me.CaptionLabel26)
        Me.Panel1.Controls.Add(Me.CellButton24)
        Me.Panel1.Controls.Add(Me.CaptionLabel27)
        Me.Panel1.Controls.Add(Me.CellButton25)
        Me.Panel1.Controls.Add(Me.CaptionLabel28)
        Me.Panel1.Controls.Add(Me.CellButton26)
        Me.Panel1.Controls.Add(Me.CaptionLabel29)
        Me.Panel1.Controls.Add(Me.CellButton27)
        Me.Panel1.Controls.Add(Me.CaptionLabel30)
        Me.Panel1.Controls.Add(Me.CellButton28)
        Me.Panel1.Controls.Add(Me.CellButton29)
        Me.Panel1.Controls.Add(Me.CaptionLabel31)
        Me.Panel1.Controls.Add(Me.CellButton30)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Button5)
        Me.Panel1.Controls.Add(Me.Button6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Button7)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Button8)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Button9)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Button10)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Button11)
        Me.Panel1.Controls.Add(Me.Button12)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Button13)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Button14)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Button15)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Button16)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.Button17)
        Me.Panel1.Controls.Add(Me.Button18)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Controls.Add(Me.Label23)
        Me.Panel1.Controls.Add(Me.Button19)
        Me.Panel1.Controls.Add(Me.Label24)
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Controls.Add(Me.Button20)
        Me.Panel1.Controls.Add(Me.Label26)
        Me.Panel1.Controls.Add(Me.Label27)
        Me.Panel1.Controls.Add(Me.Label28)
        Me.Panel1.Controls.Add(Me.Label29)
        Me.Panel1.Controls.Add(Me.Label30)
        Me.Panel1.Controls.Add(Me.Label31)
        Me.Panel1.Location = New System.Drawing.Point(147, 27)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(344, 495)
        Me.Panel1.TabIndex = 40
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(247, 318)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(14, 13)
        Me.Label3.TabIndex = 34
        Me.Label3.Text = "m"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(224, 260)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(55, 14)
        Me.Button4.TabIndex = 31
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(92, 321)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(14, 13)
        Me.Label4.TabIndex = 26
        Me.Label4.Text = "s"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(71, 338)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(55, 14)
        Me.Button5.TabIndex = 24
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(224, 226)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(55, 14)
        Me.Button6.TabIndex = 33
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(43, 260)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(13, 13)
        Me.Label5.TabIndex = 25
        Me.Label5.Text = StringLookup.ac(-351149489)
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(71, 125)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(55, 14)
        Me.Button7.TabIndex = 27
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(43, 282)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(13, 13)
        Me.Label6.TabIndex = 28
        Me.Label6.Text = "eu"
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(71, 226)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(55, 14)
        Me.Button8.TabIndex = 29
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(43, 304)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(13, 13)
        Me.Label7.TabIndex = 30
        Me.Label7.Text = "tu"
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(71, 47)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(55, 14)
        Me.Button9.TabIndex = 17
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(247, 240)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(14, 13)
        Me.Label8.TabIndex = 34
        Me.Label8.Text = "m"
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(224, 182)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(55, 14)
        Me.Button10.TabIndex = 31
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(92, 243)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(14, 13)
        Me.Label9.TabIndex = 26
        Me.Label9.Text = "s"
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(71, 260)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(55, 14)
        Me.Button11.TabIndex = 24
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(224, 148)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(55, 14)
        Me.Button12.TabIndex = 33
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(43, 182)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(13, 13)
        Me.Label10.TabIndex = 25
        Me.Label10.Text = StringLookup.ac(-351149489)
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(224, 70)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(55, 14)
        Me.Button13.TabIndex = 21
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(43, 204)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(13, 13)
        Me.Label11.TabIndex = 28
        Me.Label11.Text = "eu"
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(71, 148)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(55, 14)
        Me.Button14.TabIndex = 29
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(43, 226)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(13, 13)
        Me.Label12.TabIndex = 30
        Me.Label12.Text = "tu"
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(71, 70)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(55, 14)
        Me.Button15.TabIndex = 18
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(247, 162)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(14, 13)
        Me.Label13.TabIndex = 34
        Me.Label13.Text = "m"
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(224, 104)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(55, 14)
        Me.Button16.TabIndex = 31
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(92, 165)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(14, 13)
        Me.Label14.TabIndex = 26
        Me.Label14.Text = "s"
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(71, 182)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(55, 14)
        Me.Button17.TabIndex = 24
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(224, 26)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(55, 14)
        Me.Button18.TabIndex = 19
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(43, 104)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(13, 13)
        Me.Label15.TabIndex = 25
        Me.Label15.Text = StringLookup.ac(-351149489)
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(43, 26)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(13, 13)
        Me.Label16.TabIndex = 17
        Me.Label16.Text = StringLookup.ac(-351149489)
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(43, 126)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(13, 13)
        Me.Label17.TabIndex = 28
        Me.Label17.Text = "eu"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(43, 48)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(13, 13)
        Me.Label18.TabIndex = 18
        Me.Label18.Text = "eu"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(43, 148)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(13, 13)
        Me.Label19.TabIndex = 30
        Me.Label19.Text = "tu"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(43, 70)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(13, 13)
        Me.Label20.TabIndex = 19
        Me.Label20.Text = "tu"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(247, 84)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(14, 13)
        Me.Label21.TabIndex = 34
        Me.Label21.Text = "m"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(247, 6)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(14, 13)
        Me.Label22.TabIndex = 23
        Me.Label22.Text = "m"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(92, 87)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(14, 13)
        Me.Label23.TabIndex = 26
        Me.Label23.Text = "s"
        '
        'Button19
        '
        Me.Button19.Location = New System.Drawing.Point(71, 104)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(55, 14)
        Me.Button19.TabIndex = 24
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(92, 9)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(14, 13)
        Me.Label24.TabIndex = 17
        Me.Label24.Text = "s"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(2, 13)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(43, 13)
        Me.Label25.TabIndex = 17
        Me.Label25.Text = "impér."
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(71, 26)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(55, 14)
        Me.Button20.TabIndex = 4
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(2, 84)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(51, 13)
        Me.Label26.TabIndex = 18
        Me.Label26.Text = StringLookup.ac(-351148537)
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(2, 169)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(37, 13)
        Me.Label27.TabIndex = 19
        Me.Label27.Text = "ideal"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(2, 239)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(41, 13)
        Me.Label28.TabIndex = 20
        Me.Label28.Text = "ideal 2"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(2, 317)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(55, 13)
        Me.Label29.TabIndex = 21
        Me.Label29.Text = StringLookup.ac(-351148335)
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(2, 399)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(74, 13)
        Me.Label30.TabIndex = 22
        Me.Label30.Text = StringLookup.ac(-351148402)
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(141, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(71, 25)
        Me.Label31.TabIndex = 12
        Me.Label31.Text = "Pres."
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(32, 110)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(64, 13)
        Me.Label32.TabIndex = 26
        Me.Label32.Text = "NEW GENDER"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(9, 97)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(103, 13)
        Me.Label33.TabIndex = 21
        Me.Label33.Text = "NEW GENDER"
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(7, 515)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(110, 23)
        Me.Button21.TabIndex = 22
        Me.Button21.Text = "Print"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Button22
        '
        Me.Button22.Location = New System.Drawing.Point(6, 540)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(111, 23)
        Me.Button22.TabIndex = 18
        Me.Button22.Text = "Check for Updates"
        Me.Button22.UseVisualStyleBackColor = True
        '
        'TitleLabel
        '
        Me.TitleLabel.AutoSize = True
        Me.TitleLabel.Location = New System.Drawing.Point(124, 147)
        Me.TitleLabel.Name = "TitleLabel"
        Me.TitleLabel.Size = New System.Drawing.Size(0, 13)
        Me.TitleLabel.TabIndex = 39
        '
        'MainPanel
        '
        Me.MainPanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MainPanel.Controls.Add(Me.OptionGroup)
        Me.MainPanel.Controls.Add(Me.Button22)
        Me.MainPanel.Controls.Add(Me.Label32)
        Me.MainPanel.Controls.Add(Me.Label33)
        Me.MainPanel.Controls.Add(Me.Button21)
        Me.MainPanel.Controls.Add(Me.PictureBox1)
        Me.MainPanel.Controls.Add(Me.StatusLabel)
        Me.MainPanel.Controls.Add(Me.TenseGroup)
        Me.MainPanel.Location = New System.Drawing.Point(-4, 1)
        Me.MainPanel.Name = "MainPanel"
        Me.MainPanel.Size = New System.Drawing.Size(131, 570)
        Me.MainPanel.TabIndex = 38
        '
        'OptionGroup
        '
        Me.OptionGroup.Controls.Add(Me.OptionRadio18)
        Me.OptionGroup.Controls.Add(Me.OptionRadio23)
        Me.OptionGroup.Controls.Add(Me.OptionRadio19)
        Me.OptionGroup.Controls.Add(Me.OptionRadio10)
        Me.OptionGroup.Controls.Add(Me.OptionRadio20)
        Me.OptionGroup.Controls.Add(Me.OptionRadio12)
        Me.OptionGroup.Controls.Add(Me.OptionRadio21)
        Me.OptionGroup.Controls.Add(Me.OptionRadio11)
        Me.OptionGroup.Controls.Add(Me.OptionRadio22)
        Me.OptionGroup.Controls.Add(Me.OptionRadio9)
        Me.OptionGroup.Controls.Add(Me.OptionRadio17)
        Me.OptionGroup.Controls.Add(Me.OptionRadio8)
        Me.OptionGroup.Controls.Add(Me.OptionRadio16)
        Me.OptionGroup.Controls.Add(Me.OptionRadio7)
        Me.OptionGroup.Controls.Add(Me.OptionRadio15)
        Me.OptionGroup.Controls.Add(Me.OptionRadio6)
        Me.OptionGroup.Controls.Add(Me.OptionRadio14)
        Me.OptionGroup.Controls.Add(Me.ElesRadio)
        Me.OptionGroup.Controls.Add(Me.OptionRadio13)
        Me.OptionGroup.Location = New System.Drawing.Point(1, 290)
        Me.OptionGroup.Name = "OptionGroup"
        Me.OptionGroup.Size = New System.Drawing.Size(131, 225)
        Me.OptionGroup.TabIndex = 68
        Me.OptionGroup.TabStop = False
        '
        'OptionRadio18
        '
        Me.OptionRadio18.AutoSize = True
        Me.OptionRadio18.Location = New System.Drawing.Point(65, 181)
        Me.OptionRadio18.Name = "OptionRadio18"
        Me.OptionRadio18.Size = New System.Drawing.Size(52, 17)
        Me.OptionRadio18.TabIndex = 67
        Me.OptionRadio18.TabStop = True
        Me.OptionRadio18.Text = "vosotros"
        Me.OptionRadio18.UseVisualStyleBackColor = True
        '
        'OptionRadio23
        '
        Me.OptionRadio23.AutoSize = True
        Me.OptionRadio23.Location = New System.Drawing.Point(22, 202)
        Me.OptionRadio23.Name = "OptionRadio23"
        Me.OptionRadio23.Size = New System.Drawing.Size(68, 17)
        Me.OptionRadio23.TabIndex = 69
        Me.OptionRadio23.TabStop = True
        Me.OptionRadio23.Text = "ustedes"
        Me.OptionRadio23.UseVisualStyleBackColor = True
        '
        'OptionRadio19
        '
        Me.OptionRadio19.AutoSize = True
        Me.OptionRadio19.Location = New System.Drawing.Point(22, 181)
        Me.OptionRadio19.Name = "OptionRadio19"
        Me.OptionRadio19.Size = New System.Drawing.Size(44, 17)
        Me.OptionRadio19.TabIndex = 66
        Me.OptionRadio19.TabStop = True
        Me.OptionRadio19.Text = "tú 2"
        Me.OptionRadio19.UseVisualStyleBackColor = True
        '
        'OptionRadio10
        '
        Me.OptionRadio10.AutoSize = True
        Me.OptionRadio10.Location = New System.Drawing.Point(22, 15)
        Me.OptionRadio10.Name = "OptionRadio10"
        Me.OptionRadio10.Size = New System.Drawing.Size(38, 17)
        Me.OptionRadio10.TabIndex = 50
        Me.OptionRadio10.TabStop = True
        Me.OptionRadio10.Text = "eu"
        Me.OptionRadio10.UseVisualStyleBackColor = True
        '
        'OptionRadio20
        '
        Me.OptionRadio20.AutoSize = True
        Me.OptionRadio20.Location = New System.Drawing.Point(64, 162)
        Me.OptionRadio20.Name = "OptionRadio20"
        Me.OptionRadio20.Size = New System.Drawing.Size(39, 17)
        Me.OptionRadio20.TabIndex = 65
        Me.OptionRadio20.TabStop = True
        Me.OptionRadio20.Text = "vos"
        Me.OptionRadio20.UseVisualStyleBackColor = True
        '
        'OptionRadio12
        '
        Me.OptionRadio12.AutoSize = True
        Me.OptionRadio12.Location = New System.Drawing.Point(64, 16)
        Me.OptionRadio12.Name = "OptionRadio12"
        Me.OptionRadio12.Size = New System.Drawing.Size(38, 17)
        Me.OptionRadio12.TabIndex = 51
        Me.OptionRadio12.TabStop = True
        Me.OptionRadio12.Text = "nós"
        Me.OptionRadio12.UseVisualStyleBackColor = True
        '
        'OptionRadio21
        '
        Me.OptionRadio21.AutoSize = True
        Me.OptionRadio21.Location = New System.Drawing.Point(22, 162)
        Me.OptionRadio21.Name = "OptionRadio21"
        Me.OptionRadio21.Size = New System.Drawing.Size(41, 17)
        Me.OptionRadio21.TabIndex = 64
        Me.OptionRadio21.TabStop = True
        Me.OptionRadio21.Text = "você"
        Me.OptionRadio21.UseVisualStyleBackColor = True
        '
        'OptionRadio11
        '
        Me.OptionRadio11.AutoSize = True
        Me.OptionRadio11.Location = New System.Drawing.Point(22, 38)
        Me.OptionRadio11.Name = "OptionRadio11"
        Me.OptionRadio11.Size = New System.Drawing.Size(39, 17)
        Me.OptionRadio11.TabIndex = 52
        Me.OptionRadio11.TabStop = True
        Me.OptionRadio11.Text = "tu 1"
        Me.OptionRadio11.UseVisualStyleBackColor = True
        '
        'OptionRadio22
        '
        Me.OptionRadio22.AutoSize = True
        Me.OptionRadio22.Location = New System.Drawing.Point(64, 142)
        Me.OptionRadio22.Name = "OptionRadio22"
        Me.OptionRadio22.Size = New System.Drawing.Size(37, 17)
        Me.OptionRadio22.TabIndex = 63
        Me.OptionRadio22.TabStop = True
        Me.OptionRadio22.Text = "ele"
        Me.OptionRadio22.UseVisualStyleBackColor = True
        '
        'OptionRadio9
        '
        Me.OptionRadio9.AutoSize = True
        Me.OptionRadio9.Location = New System.Drawing.Point(64, 39)
        Me.OptionRadio9.Name = "OptionRadio9"
        Me.OptionRadio9.Size = New System.Drawing.Size(34, 17)
        Me.OptionRadio9.TabIndex = 53
        Me.OptionRadio9.TabStop = True
        Me.OptionRadio9.Text = "ele"
        Me.OptionRadio9.UseVisualStyleBackColor = True
        '
        'OptionRadio17
        '
        Me.OptionRadio17.AutoSize = True
        Me.OptionRadio17.Location = New System.Drawing.Point(22, 142)
        Me.OptionRadio17.Name = "OptionRadio17"
        Me.OptionRadio17.Size = New System.Drawing.Size(38, 17)
        Me.OptionRadio17.TabIndex = 62
        Me.OptionRadio17.TabStop = True
        Me.OptionRadio17.Text = "ela"
        Me.OptionRadio17.UseVisualStyleBackColor = True
        '
        'OptionRadio8
        '
        Me.OptionRadio8.AutoSize = True
        Me.OptionRadio8.Location = New System.Drawing.Point(64, 59)
        Me.OptionRadio8.Name = "OptionRadio8"
        Me.OptionRadio8.Size = New System.Drawing.Size(46, 17)
        Me.OptionRadio8.TabIndex = 54
        Me.OptionRadio8.TabStop = True
        Me.OptionRadio8.Text = "ela "
        Me.OptionRadio8.UseVisualStyleBackColor = True
        '
        'OptionRadio16
        '
        Me.OptionRadio16.AutoSize = True
        Me.OptionRadio16.Location = New System.Drawing.Point(64, 123)
        Me.OptionRadio16.Name = "OptionRadio16"
        Me.OptionRadio16.Size = New System.Drawing.Size(57, 17)
        Me.OptionRadio16.TabIndex = 61
        Me.OptionRadio16.TabStop = True
        Me.OptionRadio16.Text = "vocês"
        Me.OptionRadio16.UseVisualStyleBackColor = True
        '
        'OptionRadio7
        '
        Me.OptionRadio7.AutoSize = True
        Me.OptionRadio7.Location = New System.Drawing.Point(22, 59)
        Me.OptionRadio7.Name = "OptionRadio7"
        Me.OptionRadio7.Size = New System.Drawing.Size(39, 17)
        Me.OptionRadio7.TabIndex = 55
        Me.OptionRadio7.TabStop = True
        Me.OptionRadio7.Text = "tu 3"
        Me.OptionRadio7.UseVisualStyleBackColor = True
        '
        'OptionRadio15
        '
        Me.OptionRadio15.AutoSize = True
        Me.OptionRadio15.Location = New System.Drawing.Point(22, 122)
        Me.OptionRadio15.Name = "OptionRadio15"
        Me.OptionRadio15.Size = New System.Drawing.Size(46, 17)
        Me.OptionRadio15.TabIndex = 60
        Me.OptionRadio15.TabStop = True
        Me.OptionRadio15.Text = "vocês"
        Me.OptionRadio15.UseVisualStyleBackColor = True
        '
        'OptionRadio6
        '
        Me.OptionRadio6.AutoSize = True
        Me.OptionRadio6.Location = New System.Drawing.Point(64, 79)
        Me.OptionRadio6.Name = "OptionRadio6"
        Me.OptionRadio6.Size = New System.Drawing.Size(47, 17)
        Me.OptionRadio6.TabIndex = 56
        Me.OptionRadio6.TabStop = True
        Me.OptionRadio6.Text = "eles "
        Me.OptionRadio6.UseVisualStyleBackColor = True
        '
        'OptionRadio14
        '
        Me.OptionRadio14.AutoSize = True
        Me.OptionRadio14.Location = New System.Drawing.Point(64, 102)
        Me.OptionRadio14.Name = "OptionRadio14"
        Me.OptionRadio14.Size = New System.Drawing.Size(53, 17)
        Me.OptionRadio14.TabIndex = 59
        Me.OptionRadio14.TabStop = True
        Me.OptionRadio14.Text = "eles "
        Me.OptionRadio14.UseVisualStyleBackColor = True
        '
        'ElesRadio
        '
        Me.ElesRadio.AutoSize = True
        Me.ElesRadio.Location = New System.Drawing.Point(22, 80)
        Me.ElesRadio.Name = "ElesRadio"
        Me.ElesRadio.Size = New System.Drawing.Size(41, 17)
        Me.ElesRadio.TabIndex = 57
        Me.ElesRadio.TabStop = True
        Me.ElesRadio.Text = "eles"
        Me.ElesRadio.UseVisualStyleBackColor = True
        '
        'OptionRadio13
        '
        Me.OptionRadio13.AutoSize = True
        Me.OptionRadio13.Location = New System.Drawing.Point(22, 102)
        Me.OptionRadio13.Name = "OptionRadio13"
        Me.OptionRadio13.Size = New System.Drawing.Size(44, 17)
        Me.OptionRadio13.TabIndex = 58
        Me.OptionRadio13.TabStop = True
        Me.OptionRadio13.Text = "elas"
        Me.OptionRadio13.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(12, 9)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(97, 63)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 19
        Me.PictureBox1.TabStop = False
        '
        'StatusLabel
        '
        Me.StatusLabel.AutoSize = True
        Me.StatusLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel.Location = New System.Drawing.Point(3, 84)
        Me.StatusLabel.Name = "StatusLabel"
        Me.StatusLabel.Size = New System.Drawing.Size(116, 13)
        Me.StatusLabel.TabIndex = 5
        Me.StatusLabel.Text = "INDIRECT CONSONANT"
        '
        'TenseGroup
        '
        Me.TenseGroup.Controls.Add(Me.OptionRadio24)
        Me.TenseGroup.Controls.Add(Me.OptionRadio25)
        Me.TenseGroup.Controls.Add(Me.OptionRadio26)
        Me.TenseGroup.Controls.Add(Me.YetAlreadyRadio)
        Me.TenseGroup.Controls.Add(Me.NotAnyMoreRadio2)
        Me.TenseGroup.Controls.Add(Me.NotAnyMoreRadio)
        Me.TenseGroup.Controls.Add(Me.EverRadio)
        Me.TenseGroup.Controls.Add(Me.AnyRadio)
        Me.TenseGroup.Controls.Add(Me.NoEverRadio)
        Me.TenseGroup.Location = New System.Drawing.Point(0, 125)
        Me.TenseGroup.Name = "TenseGroup"
        Me.TenseGroup.Size = New System.Drawing.Size(132, 163)
        Me.TenseGroup.TabIndex = 36
        Me.TenseGroup.TabStop = False
        '
        'OptionRadio24
        '
        Me.OptionRadio24.AutoSize = True
        Me.OptionRadio24.Location = New System.Drawing.Point(24, 37)
        Me.OptionRadio24.Name = "OptionRadio24"
        Me.OptionRadio24.Size = New System.Drawing.Size(96, 17)
        Me.OptionRadio24.TabIndex = 53
        Me.OptionRadio24.TabStop = True
        Me.OptionRadio24.Text = "there is/there are"
        Me.OptionRadio24.UseVisualStyleBackColor = True
        '
        'OptionRadio25
        '
        Me.OptionRadio25.AutoSize = True
        Me.OptionRadio25.Location = New System.Drawing.Point(7, 142)
        Me.OptionRadio25.Name = "OptionRadio25"
        Me.OptionRadio25.Size = New System.Drawing.Size(74, 17)
        Me.OptionRadio25.TabIndex = 5
        Me.OptionRadio25.TabStop = True
        Me.OptionRadio25.Text = "yet - already"
        Me.OptionRadio25.UseVisualStyleBackColor = True
        '
        'OptionRadio26
        '
        Me.OptionRadio26.AutoSize = True
        Me.OptionRadio26.Location = New System.Drawing.Point(7, 121)
        Me.OptionRadio26.Name = "OptionRadio26"
        Me.OptionRadio26.Size = New System.Drawing.Size(75, 17)
        Me.OptionRadio26.TabIndex = 4
        Me.OptionRadio26.TabStop = True
        Me.OptionRadio26.Text = "also - neither"
        Me.OptionRadio26.UseVisualStyleBackColor = True
        '
        'YetAlreadyRadio
        '
        Me.YetAlreadyRadio.AutoSize = True
        Me.YetAlreadyRadio.Location = New System.Drawing.Point(8, 121)
        Me.YetAlreadyRadio.Name = "YetAlreadyRadio"
        Me.YetAlreadyRadio.Size = New System.Drawing.Size(74, 17)
        Me.YetAlreadyRadio.TabIndex = 5
        Me.YetAlreadyRadio.TabStop = True
        Me.YetAlreadyRadio.Text = "yet - already"
        Me.YetAlreadyRadio.UseVisualStyleBackColor = True
        '
        'NotAnyMoreRadio2
        '
        Me.NotAnyMoreRadio2.AutoSize = True
        Me.NotAnyMoreRadio2.Location = New System.Drawing.Point(8, 100)
        Me.NotAnyMoreRadio2.Name = "NotAnyMoreRadio2"
        Me.NotAnyMoreRadio2.Size = New System.Drawing.Size(78, 17)
        Me.NotAnyMoreRadio2.TabIndex = 4
        Me.NotAnyMoreRadio2.TabStop = True
        Me.NotAnyMoreRadio2.Text = "not any more"
        Me.NotAnyMoreRadio2.UseVisualStyleBackColor = True
        '
        'NotAnyMoreRadio
        '
        Me.NotAnyMoreRadio.AutoSize = True
        Me.NotAnyMoreRadio.Location = New System.Drawing.Point(8, 98)
        Me.NotAnyMoreRadio.Name = "NotAnyMoreRadio"
        Me.NotAnyMoreRadio.Size = New System.Drawing.Size(78, 17)
        Me.NotAnyMoreRadio.TabIndex = 3
        Me.NotAnyMoreRadio.TabStop = True
        Me.NotAnyMoreRadio.Text = "not any more"
        Me.NotAnyMoreRadio.UseVisualStyleBackColor = True
        '
        'EverRadio
        '
        Me.EverRadio.AutoSize = True
        Me.EverRadio.Location = New System.Drawing.Point(8, 79)
        Me.EverRadio.Name = "EverRadio"
        Me.EverRadio.Size = New System.Drawing.Size(55, 17)
        Me.EverRadio.TabIndex = 2
        Me.EverRadio.TabStop = True
        Me.EverRadio.Text = "ever? "
        Me.EverRadio.UseVisualStyleBackColor = True
        '
        'AnyRadio
        '
        Me.AnyRadio.AutoSize = True
        Me.AnyRadio.Location = New System.Drawing.Point(8, 58)
        Me.AnyRadio.Name = "AnyRadio"
        Me.AnyRadio.Size = New System.Drawing.Size(61, 17)
        Me.AnyRadio.TabIndex = 1
        Me.AnyRadio.TabStop = True
        Me.AnyRadio.Text = "any? - "
        Me.AnyRadio.UseVisualStyleBackColor = True
        '
        'NoEverRadio
        '
        Me.NoEverRadio.AutoSize = True
        Me.NoEverRadio.Location = New System.Drawing.Point(8, 17)
        Me.NoEverRadio.Name = "NoEverRadio"
        Me.NoEverRadio.Size = New System.Drawing.Size(74, 17)
        Me.NoEverRadio.TabIndex = 0
        Me.NoEverRadio.TabStop = True
        Me.NoEverRadio.Text = "no... ever"
        Me.NoEverRadio.UseVisualStyleBackColor = True
        '
        'ResultLabel1
        '
        Me.ResultLabel1.AutoSize = True
        Me.ResultLabel1.Location = New System.Drawing.Point(507, 51)
        Me.ResultLabel1.Name = "ResultLabel1"
        Me.ResultLabel1.Size = New System.Drawing.Size(119, 13)
        Me.ResultLabel1.TabIndex = 50
        Me.ResultLabel1.Text = "Tense form not found"
        '
        'HelpLink
        '
        Me.HelpLink.AutoSize = True
        Me.HelpLink.Location = New System.Drawing.Point(626, 51)
        Me.HelpLink.Name = "HelpLink"
        Me.HelpLink.Size = New System.Drawing.Size(80, 13)
        Me.HelpLink.TabIndex = 51
        Me.HelpLink.TabStop = True
        Me.HelpLink.Text = "http://www.site.example"
        '
        'ResultLabel2
        '
        Me.ResultLabel2.AutoSize = True
        Me.ResultLabel2.Location = New System.Drawing.Point(707, 51)
        Me.ResultLabel2.Name = "ResultLabel2"
        Me.ResultLabel2.Size = New System.Drawing.Size(121, 13)
        Me.ResultLabel2.TabIndex = 52
        Me.ResultLabel2.Text = "or email me to find out"
        '
        'Form11
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(867, 570)
        Me.Controls.Add(Me.ResultLabel2)
        Me.Controls.Add(Me.HelpLink)
        Me.Controls.Add(Me.ResultLabel1)
        Me.Controls.Add(Me.ContentPanel01)
        Me.Controls.Add(Me.ContentPanel02)
        Me.Controls.Add(Me.LinkLabel01)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.LinkLabel3)
        Me.Controls.Add(Me.LinkLabel4)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TitleLabel)
        Me.Controls.Add(Me.MainPanel)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form11"
        Me.Text = "✿ ᥫ᭡♥ "
        Me.ContentPanel01.ResumeLayout(False)
        Me.ContentPanel01.PerformLayout()
        Me.ContentPanel02.ResumeLayout(False)
        Me.ContentPanel02.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.MainPanel.ResumeLayout(False)
        Me.MainPanel.PerformLayout()
        Me.OptionGroup.ResumeLayout(False)
        Me.OptionGroup.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TenseGroup.ResumeLayout(False)
        Me.TenseGroup.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
        AddHandler Me.NoEverRadio.Click, AddressOf Me.ShowOptionsForCategoryA
        AddHandler Me.OptionRadio24.Click, AddressOf Me.ResetOptionsForSubcategoryA
        AddHandler Me.AnyRadio.Click, AddressOf Me.ResetOptionsForCategoryA
        AddHandler Me.EverRadio.Click, AddressOf Me.ShowOptionsForCategoryB
        AddHandler Me.NotAnyMoreRadio.Click, AddressOf Me.ResetOptionsForCategoryC
        AddHandler Me.NotAnyMoreRadio2.Click, AddressOf Me.ResetOptionsForCategoryC
        AddHandler Me.OptionRadio26.Click, AddressOf Me.ResetOptionsForCategoryD
        AddHandler Me.YetAlreadyRadio.Click, AddressOf Me.ResetOptionsForCategoryE
        AddHandler Me.OptionRadio25.Click, AddressOf Me.ResetOptionsForCategoryE
        AddHandler Me.OptionRadio10.Click, AddressOf Me.ApplySelection
        AddHandler Me.OptionRadio12.Click, AddressOf Me.ApplySelection
        AddHandler Me.OptionRadio11.Click, AddressOf Me.ApplySelection
        AddHandler Me.OptionRadio9.Click, AddressOf Me.ApplySelection
        AddHandler Me.OptionRadio8.Click, AddressOf Me.ApplySelection
        AddHandler Me.OptionRadio7.Click, AddressOf Me.ApplySelection
        AddHandler Me.OptionRadio6.Click, AddressOf Me.ApplySelection
        AddHandler Me.ElesRadio.Click, AddressOf Me.ApplySelection
        AddHandler Me.OptionRadio13.Click, AddressOf Me.ApplySelection
        AddHandler Me.OptionRadio14.Click, AddressOf Me.ApplySelection
        AddHandler Me.OptionRadio15.Click, AddressOf Me.ApplySelection
        AddHandler Me.OptionRadio16.Click, AddressOf Me.ApplySelection
        AddHandler Me.OptionRadio17.Click, AddressOf Me.ApplySelection
        AddHandler Me.OptionRadio22.Click, AddressOf Me.ApplySelection
        AddHandler Me.OptionRadio21.Click, AddressOf Me.ApplySelection
        AddHandler Me.OptionRadio20.Click, AddressOf Me.ApplySelection
        AddHandler Me.OptionRadio19.Click, AddressOf Me.ApplySelection
        AddHandler Me.OptionRadio18.Click, AddressOf Me.ApplySelection
        AddHandler Me.OptionRadio23.Click, AddressOf Me.ApplySelection
        AddHandler Me.LinkLabel01.LinkClicked, AddressOf Me.ShowMainPanelLink
        AddHandler Me.LinkLabel3.LinkClicked, AddressOf Me.ShowAlternatePanelLink
        AddHandler Me.LinkLabel4.LinkClicked, AddressOf Me.NavigateToMainMenu
        AddHandler Me.HelpLink.LinkClicked, AddressOf Me.OpenHelpLink
        AddHandler Me.LinkLabel1.LinkClicked, AddressOf Me.OpenWebsiteLink
        AddHandler Me.LinkLabel2.LinkClicked, AddressOf Me.OpenSupportLink
        AddHandler Me.Button21.Click, AddressOf Me.ShowInfo
        AddHandler Me.Button22.Click, AddressOf Me.ShowNotice
        AddHandler Me.PictureBox1.Click, AddressOf Me.OpenNextFormAndClose
        AddHandler Me.Button20.Click, AddressOf Me.ShowSelectionSummary1
        AddHandler Me.Button9.Click, AddressOf Me.ShowSelectionSummary2
        AddHandler Me.Button15.Click, AddressOf Me.ShowSelectionSummary3
        AddHandler Me.Button18.Click, AddressOf Me.ShowSelectionSummary4
        AddHandler Me.Button3.Click, AddressOf Me.ShowSelectionSummary5
        AddHandler Me.Button13.Click, AddressOf Me.ShowSelectionSummary6
        AddHandler Me.Button19.Click, AddressOf Me.ShowSelectionSummary7
        AddHandler Me.Button7.Click, AddressOf Me.ShowSelectionSummary8
        AddHandler Me.Button14.Click, AddressOf Me.ShowSelectionSummary9
        AddHandler Me.Button16.Click, AddressOf Me.ShowSelectionSummary10
        AddHandler Me.CellButton26.Click, AddressOf Me.ShowSelectionSummary11
        AddHandler Me.Button12.Click, AddressOf Me.ShowSelectionSummary12
        AddHandler Me.Button17.Click, AddressOf Me.ShowSelectionSummary13
        AddHandler Me.CellButton30.Click, AddressOf Me.ShowSelectionSummary14
        AddHandler Me.Button8.Click, AddressOf Me.ShowSelectionSummary15
        AddHandler Me.Button10.Click, AddressOf Me.ShowSelectionSummary16
        AddHandler Me.ActionButton19.Click, AddressOf Me.ShowSelectionSummary17
        AddHandler Me.Button6.Click, AddressOf Me.ShowSummaryOne
        AddHandler Me.Button11.Click, AddressOf Me.ShowSummaryTwo
        AddHandler Me.CellButton24.Click, AddressOf Me.ShowSummaryThree
        AddHandler Me.Button2.Click, AddressOf Me.ShowSummaryFour
        AddHandler Me.Button4.Click, AddressOf Me.ShowSummaryFive
        AddHandler Me.ActionButton15.Click, AddressOf Me.ShowSummarySix
        AddHandler Me.CellButton29.Click, AddressOf Me.ShowSummarySeven
        AddHandler Me.Button5.Click, AddressOf Me.Button5_Click
        AddHandler Me.ActionButton17.Click, AddressOf Me.ActionButton17_Click
        AddHandler Me.CellButton25.Click, AddressOf Me.CellButton25_Click
        AddHandler Me.CellButton27.Click, AddressOf Me.CellButton27_Click
        AddHandler Me.ActionButton13.Click, AddressOf Me.ActionButton13_Click
        AddHandler Me.CellButton23.Click, AddressOf Me.CellButton23_Click
        AddHandler Me.CellButton28.Click, AddressOf Me.CellButton28_Click
        AddHandler Me.ActionButton14.Click, AddressOf Me.ActionButton14_Click
        AddHandler Me.ActionButton18.Click, AddressOf Me.ActionButton18_Click
        AddHandler Me.Button1.Click, AddressOf Me.Button1_Click
        AddHandler Me.ActionButton12.Click, AddressOf Me.ActionButton12_Click
        AddHandler Me.ActionButton16.Click, AddressOf Me.ActionButton16_Click
        AddHandler Me.ActionButton11.Click, AddressOf Me.ShowSummaryEight
        AddHandler Me.ActionButton10.Click, AddressOf Me.ShowSummaryNine
        AddHandler Me.ActionButton09.Click, AddressOf Me.ShowSummaryTen
        AddHandler Me.ActionButton08.Click, AddressOf Me.ShowSummaryEleven
        AddHandler Me.ActionButton07.Click, AddressOf Me.ShowSummaryTwelve
        AddHandler Me.ActionButton06.Click, AddressOf Me.ShowSummaryThirteen
        AddHandler Me.ActionButton05.Click, AddressOf Me.ShowSummaryFourteen
        AddHandler Me.ActionButton04.Click, AddressOf Me.ShowSummaryFifteen
        AddHandler Me.ActionButton03.Click, AddressOf Me.ShowSummarySixteen
        AddHandler Me.ActionButton02.Click, AddressOf Me.ShowSummarySeventeen
        AddHandler Me.ActionButton01.Click, AddressOf Me.ComputeResult
        AddHandler Me.CellButton22.Click, AddressOf Me.ShowSummary01
        AddHandler Me.CellButton13.Click, AddressOf Me.ShowSummary02
        AddHandler Me.CellButton18.Click, AddressOf Me.ShowSummary03
        AddHandler Me.CellButton20.Click, AddressOf Me.ShowSummary04
        AddHandler Me.CellButton09.Click, AddressOf Me.ShowSummary05
        AddHandler Me.CellButton16.Click, AddressOf Me.ShowSummary06
        AddHandler Me.CellButton21.Click, AddressOf Me.ShowSummary07
        AddHandler Me.CellButton12.Click, AddressOf Me.ShowSummary08
        AddHandler Me.CellButton17.Click, AddressOf Me.ShowSummary09
        AddHandler Me.CellButton19.Click, AddressOf Me.ShowSummary10
        AddHandler Me.CellButton05.Click, AddressOf Me.ShowSummary11
        AddHandler Me.CellButton15.Click, AddressOf Me.ShowSummary12
        AddHandler Me.CellButton14.Click, AddressOf Me.ShowSummary13
        AddHandler Me.CellButton03.Click, AddressOf Me.ShowSummary14
        AddHandler Me.CellButton08.Click, AddressOf Me.ShowSummary15
        AddHandler Me.CellButton10.Click, AddressOf Me.ShowSummary16
        AddHandler Me.ActionButton21.Click, AddressOf Me.ShowSummary17
        AddHandler Me.CellButton07.Click, AddressOf Me.ShowSummary18

    End Sub

    Friend WithEvents InfoLabel01 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel02 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel03 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel04 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel05 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel06 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel07 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel08 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel09 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel10 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel11 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel12 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel13 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel14 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel15 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel16 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel17 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel18 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel19 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel20 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel21 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel22 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel23 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel24 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel25 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel26 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel27 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel28 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel29 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel30 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel31 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel32 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel33 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel34 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel35 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel36 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel37 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel38 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel39 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel40 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel41 As System.Windows.Forms.Label
    Friend WithEvents InfoLabel42 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel01 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel02 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel03 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel04 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel05 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel06 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel07 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel08 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel09 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel10 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel11 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel12 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel13 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel14 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel15 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel16 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel17 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel18 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel19 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel20 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel21 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel22 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel23 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel24 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel25 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel26 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel27 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel28 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel29 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel30 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel31 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents ResultLabel1 As System.Windows.Forms.Label
    Friend WithEvents ResultLabel2 As System.Windows.Forms.Label
    Friend WithEvents ResultLabel3 As System.Windows.Forms.Label
    Friend WithEvents ResultLabel4 As System.Windows.Forms.Label
    Friend WithEvents ActionButton01 As System.Windows.Forms.Button
    Friend WithEvents ActionButton02 As System.Windows.Forms.Button
    Friend WithEvents ActionButton03 As System.Windows.Forms.Button
    Friend WithEvents ActionButton04 As System.Windows.Forms.Button
    Friend WithEvents ActionButton05 As System.Windows.Forms.Button
    Friend WithEvents ActionButton06 As System.Windows.Forms.Button
    Friend WithEvents ActionButton07 As System.Windows.Forms.Button
    Friend WithEvents ActionButton08 As System.Windows.Forms.Button
    Friend WithEvents ActionButton09 As System.Windows.Forms.Button
    Friend WithEvents ActionButton10 As System.Windows.Forms.Button
    Friend WithEvents ActionButton11 As System.Windows.Forms.Button
    Friend WithEvents ActionButton12 As System.Windows.Forms.Button
    Friend WithEvents ActionButton13 As System.Windows.Forms.Button
    Friend WithEvents ActionButton14 As System.Windows.Forms.Button
    Friend WithEvents ActionButton15 As System.Windows.Forms.Button
    Friend WithEvents ActionButton16 As System.Windows.Forms.Button
    Friend WithEvents ActionButton17 As System.Windows.Forms.Button
    Friend WithEvents ActionButton18 As System.Windows.Forms.Button
    Friend WithEvents ActionButton19 As System.Windows.Forms.Button
    Friend WithEvents ActionButton20 As System.Windows.Forms.Button
    Friend WithEvents ActionButton21 As System.Windows.Forms.Button
    Friend WithEvents ActionButton22 As System.Windows.Forms.Button
    Friend WithEvents CellButton02 As System.Windows.Forms.Button
    Friend WithEvents CellButton03 As System.Windows.Forms.Button
    Friend WithEvents CellButton04 As System.Windows.Forms.Button
    Friend WithEvents CellButton05 As System.Windows.Forms.Button
    Friend WithEvents CellButton06 As System.Windows.Forms.Button
    Friend WithEvents CellButton07 As System.Windows.Forms.Button
    Friend WithEvents CellButton08 As System.Windows.Forms.Button
    Friend WithEvents CellButton09 As System.Windows.Forms.Button
    Friend WithEvents CellButton10 As System.Windows.Forms.Button
    Friend WithEvents CellButton11 As System.Windows.Forms.Button
    Friend WithEvents CellButton12 As System.Windows.Forms.Button
    Friend WithEvents CellButton13 As System.Windows.Forms.Button
    Friend WithEvents CellButton14 As System.Windows.Forms.Button
    Friend WithEvents CellButton15 As System.Windows.Forms.Button
    Friend WithEvents CellButton16 As System.Windows.Forms.Button
    Friend WithEvents CellButton17 As System.Windows.Forms.Button
    Friend WithEvents CellButton18 As System.Windows.Forms.Button
    Friend WithEvents CellButton19 As System.Windows.Forms.Button
    Friend WithEvents CellButton20 As System.Windows.Forms.Button
    Friend WithEvents CellButton21 As System.Windows.Forms.Button
    Friend WithEvents CellButton22 As System.Windows.Forms.Button
    Friend WithEvents CellButton23 As System.Windows.Forms.Button
    Friend WithEvents CellButton24 As System.Windows.Forms.Button
    Friend WithEvents CellButton25 As System.Windows.Forms.Button
    Friend WithEvents CellButton26 As System.Windows.Forms.Button
    Friend WithEvents CellButton27 As System.Windows.Forms.Button
    Friend WithEvents CellButton28 As System.Windows.Forms.Button
    Friend WithEvents CellButton29 As System.Windows.Forms.Button
    Friend WithEvents CellButton30 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents LinkLabel01 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel4 As System.Windows.Forms.LinkLabel
    Friend WithEvents HelpLink As System.Windows.Forms.LinkLabel
    Friend WithEvents ContentPanel01 As System.Windows.Forms.Panel
    Friend WithEvents ContentPanel02 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents MainPanel As System.Windows.Forms.Panel
    Friend WithEvents OptionGroup As System.Windows.Forms.GroupBox
    Friend WithEvents TenseGroup As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents OptionRadio6 As System.Windows.Forms.RadioButton
    Friend WithEvents OptionRadio7 As System.Windows.Forms.RadioButton
    Friend WithEvents OptionRadio8 As System.Windows.Forms.RadioButton
    Friend WithEvents OptionRadio9 As System.Windows.Forms.RadioButton
    Friend WithEvents OptionRadio10 As System.Windows.Forms.RadioButton
    Friend WithEvents OptionRadio11 As System.Windows.Forms.RadioButton
    Friend WithEvents OptionRadio12 As System.Windows.Forms.RadioButton
    Friend WithEvents OptionRadio13 As System.Windows.Forms.RadioButton
    Friend WithEvents OptionRadio14 As System.Windows.Forms.RadioButton
    Friend WithEvents OptionRadio15 As System.Windows.Forms.RadioButton
    Friend WithEvents OptionRadio16 As System.Windows.Forms.RadioButton
    Friend WithEvents OptionRadio17 As System.Windows.Forms.RadioButton
    Friend WithEvents OptionRadio18 As System.Windows.Forms.RadioButton
    Friend WithEvents OptionRadio19 As System.Windows.Forms.RadioButton
    Friend WithEvents OptionRadio20 As System.Windows.Forms.RadioButton
    Friend WithEvents OptionRadio21 As System.Windows.Forms.RadioButton
    Friend WithEvents OptionRadio22 As System.Windows.Forms.RadioButton
    Friend WithEvents OptionRadio23 As System.Windows.Forms.RadioButton
    Friend WithEvents OptionRadio24 As System.Windows.Forms.RadioButton
    Friend WithEvents OptionRadio25 As System.Windows.Forms.RadioButton
    Friend WithEvents OptionRadio26 As System.Windows.Forms.RadioButton
    Friend WithEvents ElesRadio As System.Windows.Forms.RadioButton
    Friend WithEvents YetAlreadyRadio As System.Windows.Forms.RadioButton
    Friend WithEvents NotAnyMoreRadio2 As System.Windows.Forms.RadioButton
    Friend WithEvents NotAnyMoreRadio As System.Windows.Forms.RadioButton
    Friend WithEvents EverRadio As System.Windows.Forms.RadioButton
    Friend WithEvents AnyRadio As System.Windows.Forms.RadioButton
    Friend WithEvents NoEverRadio As System.Windows.Forms.RadioButton
End Class
