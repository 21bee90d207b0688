Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.PictureBox268.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox268.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox268.Image = CType(resources.GetObject("PictureBox268.Image"), System.Drawing.Image)
        Me.PictureBox268.Location = New System.Drawing.Point(6, 12)
        Me.PictureBox268.Name = "PictureBox268"
        Me.PictureBox268.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox268.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox268.TabIndex = 82
        Me.PictureBox268.TabStop = False
        '
        'PictureBox229
        '
        Me.PictureBox229.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox229.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox229.Image = CType(resources.GetObject("PictureBox229.Image"), System.Drawing.Image)
        Me.PictureBox229.Location = New System.Drawing.Point(10, 175)
        Me.PictureBox229.Name = "PictureBox229"
        Me.PictureBox229.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox229.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox229.TabIndex = 81
        Me.PictureBox229.TabStop = False
        '
        'PictureBox183
        '
        Me.PictureBox183.Image = CType(resources.GetObject("PictureBox183.Image"), System.Drawing.Image)
        Me.PictureBox183.Location = New System.Drawing.Point(94, 163)
        Me.PictureBox183.Name = "PictureBox183"
        Me.PictureBox183.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox183.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox183.TabIndex = 79
        Me.PictureBox183.TabStop = False
        Me.PictureBox183.Visible = False
        '
        'PictureBox184
        '
        Me.PictureBox184.Image = CType(resources.GetObject("PictureBox184.Image"), System.Drawing.Image)
        Me.PictureBox184.Location = New System.Drawing.Point(94, 141)
        Me.PictureBox184.Name = "PictureBox184"
        Me.PictureBox184.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox184.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox184.TabIndex = 76
        Me.PictureBox184.TabStop = False
        Me.PictureBox184.Visible = False
        '
        'PictureBox99
        '
        Me.PictureBox99.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox99.Image = CType(resources.GetObject("PictureBox99.Image"), System.Drawing.Image)
        Me.PictureBox99.Location = New System.Drawing.Point(107, 71)
        Me.PictureBox99.Name = "PictureBox99"
        Me.PictureBox99.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox99.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox99.TabIndex = 48
        Me.PictureBox99.TabStop = False
        '
        'PictureBox100
        '
        Me.PictureBox100.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox100.Image = CType(resources.GetObject("PictureBox100.Image"), System.Drawing.Image)
        Me.PictureBox100.Location = New System.Drawing.Point(142, 30)
        Me.PictureBox100.Name = "PictureBox100"
        Me.PictureBox100.Size = New System.Drawing.Size(18, 18)
        Me.PictureBox100.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox100.TabIndex = 47
        Me.PictureBox100.TabStop = False
        '
        'PictureBox22
        '
        Me.PictureBox22.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox22.Image = CType(resources.GetObject("PictureBox22.Image"), System.Drawing.Image)
        Me.PictureBox22.Location = New System.Drawing.Point(60, 120)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox22.TabIndex = 32
        Me.PictureBox22.TabStop = False
        '
        'GroupBox15
        '
        Me.GroupBox15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox15.Controls.Add(Me.Label551)
        Me.GroupBox15.Controls.Add(Me.CheckBox32)
        Me.GroupBox15.Controls.Add(Me.Button15)
        Me.GroupBox15.Controls.Add(Me.Label169)
        Me.GroupBox15.Controls.Add(Me.Label195)
        Me.GroupBox15.Controls.Add(Me.Label170)
        Me.GroupBox15.Controls.Add(Me.CheckBox33)
        Me.GroupBox15.Controls.Add(Me.Label172)
        Me.GroupBox15.Controls.Add(Me.Label197)
        Me.GroupBox15.Controls.Add(Me.Label174)
        Me.GroupBox15.Controls.Add(Me.Label176)
        Me.GroupBox15.Controls.Add(Me.Label178)
        Me.GroupBox15.Controls.Add(Me.Label179)
        Me.GroupBox15.Controls.Add(Me.Label180)
        Me.GroupBox15.Controls.Add(Me.PictureBox311)
        Me.GroupBox15.Controls.Add(Me.PictureBox262)
        Me.GroupBox15.Controls.Add(Me.PictureBox224)
        Me.GroupBox15.Controls.Add(Me.PictureBox92)
        Me.GroupBox15.Controls.Add(Me.PictureBox95)
        Me.GroupBox15.Controls.Add(Me.PictureBox84)
        Me.GroupBox15.Controls.Add(Me.PictureBox85)
        Me.GroupBox15.Controls.Add(Me.PictureBox16)
        Me.GroupBox15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox15.ForeColor = System.Drawing.Color.Black
        Me.GroupBox15.Location = New System.Drawing.Point(384, 2)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(183, 232)
        Me.GroupBox15.TabIndex = 40
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "کنسول شماره 16"
        '
        'Label551
        '
        Me.Label551.AutoSize = True
        Me.Label551.BackColor = System.Drawing.Color.Transparent
        Me.Label551.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label551.Location = New System.Drawing.Point(8, 117)
        Me.Label551.Name = "Label551"
        Me.Label551.Size = New System.Drawing.Size(14, 16)
        Me.Label551.TabIndex = 90
        Me.Label551.Text = "-"
        '
        'CheckBox32
        '
        Me.CheckBox32.AutoSize = True
        Me.CheckBox32.Location = New System.Drawing.Point(124, 173)
        Me.CheckBox32.Name = "CheckBox32"
        Me.CheckBox32.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox32.TabIndex = 86
        Me.CheckBox32.UseVisualStyleBackColor = True
        Me.CheckBox32.Visible = False
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(104, 186)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(75, 39)
        Me.Button15.TabIndex = 12
        Me.Button15.Text = "شروع"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label169.Location = New System.Drawing.Point(5, 117)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(16, 16)
        Me.Label169.TabIndex = 11
        Me.Label169.Text = "0"
        Me.Label169.Visible = False
        '
        'Label195
        '
        Me.Label195.AutoSize = True
        Me.Label195.Location = New System.Drawing.Point(18, 169)
        Me.Label195.Name = "Label195"
        Me.Label195.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label195.Size = New System.Drawing.Size(16, 16)
        Me.Label195.TabIndex = 84
        Me.Label195.Text = "0"
        Me.Label195.Visible = False
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.BackColor = System.Drawing.Color.Transparent
        Me.Label170.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label170.Location = New System.Drawing.Point(122, 117)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(52, 16)
        Me.Label170.TabIndex = 10
        Me.Label170.Text = "کنسول"
        '
        'CheckBox33
        '
        Me.CheckBox33.AutoSize = True
        Me.CheckBox33.Location = New System.Drawing.Point(124, 151)
        Me.CheckBox33.Name = "CheckBox33"
        Me.CheckBox33.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox33.TabIndex = 83
        Me.CheckBox33.UseVisualStyleBackColor = True
        Me.CheckBox33.Visible = False
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.BackColor = System.Drawing.Color.Transparent
        Me.Label172.Location = New System.Drawing.Point(5, 94)
        Me.Label172.Name = "Label172"
        Me.Label172.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label172.Size = New System.Drawing.Size(66, 16)
        Me.Label172.TabIndex = 8
        Me.Label172.Text = "00:00:00"
        '
        'Label197
        '
        Me.Label197.AutoSize = True
        Me.Label197.Location = New System.Drawing.Point(18, 147)
        Me.Label197.Name = "Label197"
        Me.Label197.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label197.Size = New System.Drawing.Size(16, 16)
        Me.Label197.TabIndex = 81
        Me.Label197.Text = "0"
        Me.Label197.Visible = False
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.BackColor = System.Drawing.Color.Transparent
        Me.Label174.Location = New System.Drawing.Point(139, 92)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(35, 16)
        Me.Label174.TabIndex = 6
        Me.Label174.Text = "مدت"
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.BackColor = System.Drawing.Color.Transparent
        Me.Label176.Location = New System.Drawing.Point(127, 66)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(45, 16)
        Me.Label176.TabIndex = 4
        Me.Label176.Text = "شروع"
        '
        'Label178
        '
        Me.Label178.AutoSize = True
        Me.Label178.BackColor = System.Drawing.Color.Transparent
        Me.Label178.Location = New System.Drawing.Point(5, 71)
        Me.Label178.Name = "Label178"
        Me.Label178.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label178.Size = New System.Drawing.Size(66, 16)
        Me.Label178.TabIndex = 2
        Me.Label178.Text = "00:00:00"
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.BackColor = System.Drawing.Color.Transparent
        Me.Label179.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label179.ForeColor = System.Drawing.Color.Green
        Me.Label179.Location = New System.Drawing.Point(13, 47)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(20, 16)
        Me.Label179.TabIndex = 1
        Me.Label179.Text = "نام"
        '
        'Label180
        '
        Me.Label180.AutoSize = True
        Me.Label180.BackColor = System.Drawing.Color.Transparent
        Me.Label180.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label180.ForeColor = System.Drawing.Color.Blue
        Me.Label180.Location = New System.Drawing.Point(13, 31)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(52, 16)
        Me.Label180.TabIndex = 0
        Me.Label180.Text = "کد مشتری"
        '
        'PictureBox311
        '
        Me.PictureBox311.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox311.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox311.Image = My.Resources.Resources.GH__1_
        Me.PictureBox311.Location = New System.Drawing.Point(66, 199)
        Me.PictureBox311.Name = "PictureBox311"
        Me.PictureBox311.Size = New System.Drawing.Size(24, 26)
        Me.PictureBox311.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox311.TabIndex = 89
        Me.PictureBox311.TabStop = False
        '
        'PictureBox262
        '
        Me.PictureBox262.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox262.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox262.Image = CType(resources.GetObject("PictureBox262.Image"), System.Drawing.Image)
        Me.PictureBox262.Location = New System.Drawing.Point(6, 12)
        Me.PictureBox262.Name = "PictureBox262"
        Me.PictureBox262.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox262.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox262.TabIndex = 88
        Me.PictureBox262.TabStop = False
        '
        'PictureBox224
        '
        Me.PictureBox224.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox224.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox224.Image = CType(resources.GetObject("PictureBox224.Image"), System.Drawing.Image)
        Me.PictureBox224.Location = New System.Drawing.Point(10, 175)
        Me.PictureBox224.Name = "PictureBox224"
        Me.PictureBox224.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox224.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox224.TabIndex = 87
        Me.PictureBox224.TabStop = False
        '
        'PictureBox92
        '
        Me.PictureBox92.Image = CType(resources.GetObject("PictureBox92.Image"), System.Drawing.Image)
        Me.PictureBox92.Location = New System.Drawing.Point(94, 169)
        Me.PictureBox92.Name = "PictureBox92"
        Me.PictureBox92.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox92.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox92.TabIndex = 85
        Me.PictureBox92.TabStop = False
        Me.PictureBox92.Visible = False
        '
        'PictureBox95
        '
        Me.PictureBox95.Image = CType(resources.GetObject("PictureBox95.Image"), System.Drawing.Image)
        Me.PictureBox95.Location = New System.Drawing.Point(94, 147)
        Me.PictureBox95.Name = "PictureBox95"
        Me.PictureBox95.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox95.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox95.TabIndex = 82
        Me.PictureBox95.TabStop = False
        Me.PictureBox95.Visible = False
        '
        'PictureBox84
        '
        Me.PictureBox84.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox84.Image = CType(resources.GetObject("PictureBox84.Image"), System.Drawing.Image)
        Me.PictureBox84.Location = New System.Drawing.Point(107, 71)
        Me.PictureBox84.Name = "PictureBox84"
        Me.PictureBox84.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox84.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox84.TabIndex = 48
        Me.PictureBox84.TabStop = False
        '
        'PictureBox85
        '
        Me.PictureBox85.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox85.Image = CType(resources.GetObject("PictureBox85.Image"), System.Drawing.Image)
        Me.PictureBox85.Location = New System.Drawing.Point(142, 30)
        Me.PictureBox85.Name = "PictureBox85"
        Me.PictureBox85.Size = New System.Drawing.Size(18, 18)
        Me.PictureBox85.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox85.TabIndex = 47
        Me.PictureBox85.TabStop = False
        '
        'PictureBox16
        '
        Me.PictureBox16.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox16.Image = CType(resources.GetObject("PictureBox16.Image"), System.Drawing.Image)
        Me.PictureBox16.Location = New System.Drawing.Point(60, 120)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox16.TabIndex = 26
        Me.PictureBox16.TabStop = False
        '
        'GroupBox18
        '
        Me.GroupBox18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox18.Controls.Add(Me.Label548)
        Me.GroupBox18.Controls.Add(Me.CheckBox26)
        Me.GroupBox18.Controls.Add(Me.Label159)
        Me.GroupBox18.Controls.Add(Me.CheckBox27)
        Me.GroupBox18.Controls.Add(Me.Label161)
        Me.GroupBox18.Controls.Add(Me.Button18)
        Me.GroupBox18.Controls.Add(Me.Label205)
        Me.GroupBox18.Controls.Add(Me.Label206)
        Me.GroupBox18.Controls.Add(Me.Label208)
        Me.GroupBox18.Controls.Add(Me.Label210)
        Me.GroupBox18.Controls.Add(Me.Label212)
        Me.GroupBox18.Controls.Add(Me.Label214)
        Me.GroupBox18.Controls.Add(Me.Label215)
        Me.GroupBox18.Controls.Add(Me.Label216)
        Me.GroupBox18.Controls.Add(Me.PictureBox308)
        Me.GroupBox18.Controls.Add(Me.PictureBox259)
        Me.GroupBox18.Controls.Add(Me.PictureBox221)
        Me.GroupBox18.Controls.Add(Me.PictureBox74)
        Me.GroupBox18.Controls.Add(Me.PictureBox77)
        Me.GroupBox18.Controls.Add(Me.PictureBox75)
        Me.GroupBox18.Controls.Add(Me.PictureBox76)
        Me.GroupBox18.Controls.Add(Me.PictureBox13)
        Me.GroupBox18.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox18.ForeColor = System.Drawing.Color.Black
        Me.GroupBox18.Location = New System.Drawing.Point(946, 2)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(183, 232)
        Me.GroupBox18.TabIndex = 37
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "کنسول شماره 13"
        '
        'Label548
        '
        Me.Label548.AutoSize = True
        Me.Label548.BackColor = System.Drawing.Color.Transparent
        Me.Label548.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label548.Location = New System.Drawing.Point(8, 117)
        Me.Label548.Name = "Label548"
        Me.Label548.Size = New System.Drawing.Size(14, 16)
        Me.Label548.TabIndex = 84
        Me.Label548.Text = "-"
        '
        'CheckBox26
        '
        Me.CheckBox26.AutoSize = True
        Me.CheckBox26.Location = New System.Drawing.Point(124, 169)
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox26.TabIndex = 80
        Me.CheckBox26.UseVisualStyleBackColor = True
        Me.CheckBox26.Visible = False
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Location = New System.Drawing.Point(18, 165)
        Me.Label159.Name = "Label159"
        Me.Label159.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label159.Size = New System.Drawing.Size(16, 16)
        Me.Label159.TabIndex = 78
        Me.Label159.Text = "0"
        Me.Label159.Visible = False
        '
        'CheckBox27
        '
        Me.CheckBox27.AutoSize = True
        Me.CheckBox27.Location = New System.Drawing.Point(124, 147)
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox27.TabIndex = 77
        Me.CheckBox27.UseVisualStyleBackColor = True
        Me.CheckBox27.Visible = False
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Location = New System.Drawing.Point(18, 143)
        Me.Label161.Name = "Label161"
        Me.Label161.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label161.Size = New System.Drawing.Size(16, 16)
        Me.Label161.TabIndex = 75
        Me.Label161.Text = "0"
        Me.Label161.Visible = False
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(104, 186)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(75, 39)
        Me.Button18.TabIndex = 12
        Me.Button18.Text = "شروع"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Label205
        '
        Me.Label205.AutoSize = True
        Me.Label205.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label205.Location = New System.Drawing.Point(5, 117)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(16, 16)
        Me.Label205.TabIndex = 11
        Me.Label205.Text = "0"
        Me.Label205.Visible = False
        '
        'Label206
        '
        Me.Label206.AutoSize = True
        Me.Label206.BackColor = System.Drawing.Color.Transparent
        Me.Label206.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label206.Location = New System.Drawing.Point(122, 117)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(52, 16)
        Me.Label206.TabIndex = 10
        Me.Label206.Text = "کنسول"
        '
        'Label208
        '
        Me.Label208.AutoSize = True
        Me.Label208.BackColor = System.Drawing.Color.Transparent
        Me.Label208.Location = New System.Drawing.Point(5, 94)
        Me.Label208.Name = "Label208"
        Me.Label208.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label208.Size = New System.Drawing.Size(66, 16)
        Me.Label208.TabIndex = 8
        Me.Label208.Text = "00:00:00"
        '
        'Label210
        '
        Me.Label210.AutoSize = True
        Me.Label210.BackColor = System.Drawing.Color.Transparent
        Me.Label210.Location = New System.Drawing.Point(139, 92)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(35, 16)
        Me.Label210.TabIndex = 6
        Me.Label210.Text = "مدت"
        '
        'Label212
        '
        Me.Label212.AutoSize = True
        Me.Label212.BackColor = System.Drawing.Color.Transparent
        Me.Label212.Location = New System.Drawing.Point(127, 66)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(45, 16)
        Me.Label212.TabIndex = 4
        Me.Label212.Text = "شروع"
        '
        'Label214
        '
        Me.Label214.AutoSize = True
        Me.Label214.BackColor = System.Drawing.Color.Transparent
        Me.Label214.Location = New System.Drawing.Point(5, 71)
        Me.Label214.Name = "Label214"
        Me.Label214.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label214.Size = New System.Drawing.Size(66, 16)
        Me.Label214.TabIndex = 2
        Me.Label214.Text = "00:00:00"
        '
        'Label215
        '
        Me.Label215.AutoSize = True
        Me.Label215.BackColor = System.Drawing.Color.Transparent
        Me.Label215.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label215.ForeColor = System.Drawing.Color.Green
        Me.Label215.Location = New System.Drawing.Point(13, 47)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(20, 16)
        Me.Label215.TabIndex = 1
        Me.Label215.Text = "نام"
        '
        'Label216
        '
        Me.Label216.AutoSize = True
        Me.Label216.BackColor = System.Drawing.Color.Transparent
        Me.Label216.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label216.ForeColor = System.Drawing.Color.Blue
        Me.Label216.Location = New System.Drawing.Point(15, 31)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(52, 16)
        Me.Label216.TabIndex = 0
        Me.Label216.Text = "کد مشتری"
        '
        'PictureBox308
        '
        Me.PictureBox308.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox308.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox308.Image = My.Resources.Resources.GH__1_
        Me.PictureBox308.Location = New System.Drawing.Point(66, 201)
        Me.PictureBox308.Name = "PictureBox308"
        Me.PictureBox308.Size = New System.Drawing.Size(24, 26)
        Me.PictureBox308.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox308.TabIndex = 83
        Me.PictureBox308.TabStop = False
        '
        'PictureBox259
        '
        Me.PictureBox259.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox259.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox259.Image = CType(resources.GetObject("PictureBox259.Image"), System.Drawing.Image)
        Me.PictureBox259.Location = New System.Drawing.Point(6, 12)
        Me.PictureBox259.Name = "PictureBox259"
        Me.PictureBox259.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox259.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox259.TabIndex = 82
        Me.PictureBox259.TabStop = False
        '
        'PictureBox221
        '
        Me.PictureBox221.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox221.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox221.Image = CType(resources.GetObject("PictureBox221.Image"), System.Drawing.Image)
        Me.PictureBox221.Location = New System.Drawing.Point(10, 175)
        Me.PictureBox221.Name = "PictureBox221"
        Me.PictureBox221.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox221.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox221.TabIndex = 81
        Me.PictureBox221.TabStop = False
        '
        'PictureBox74
        '
        Me.PictureBox74.Image = CType(resources.GetObject("PictureBox74.Image"), System.Drawing.Image)
        Me.PictureBox74.Location = New System.Drawing.Point(94, 165)
        Me.PictureBox74.Name = "PictureBox74"
        Me.PictureBox74.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox74.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox74.TabIndex = 79
        Me.PictureBox74.TabStop = False
        Me.PictureBox74.Visible = False
        '
        'PictureBox77
        '
        Me.PictureBox77.Image = CType(resources.GetObject("PictureBox77.Image"), System.Drawing.Image)
        Me.PictureBox77.Location = New System.Drawing.Point(94, 143)
        Me.PictureBox77.Name = "PictureBox77"
        Me.PictureBox77.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox77.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox77.TabIndex = 76
        Me.PictureBox77.TabStop = False
        Me.PictureBox77.Visible = False
        '
        'PictureBox75
        '
        Me.PictureBox75.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox75.Image = CType(resources.GetObject("PictureBox75.Image"), System.Drawing.Image)
        Me.PictureBox75.Location = New System.Drawing.Point(107, 71)
        Me.PictureBox75.Name = "PictureBox75"
        Me.PictureBox75.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox75.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox75.TabIndex = 48
        Me.PictureBox75.TabStop = False
        '
        'PictureBox76
        '
        Me.PictureBox76.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox76.Image = CType(resources.GetObject("PictureBox76.Image"), System.Drawing.Image)
        Me.PictureBox76.Location = New System.Drawing.Point(142, 30)
        Me.PictureBox76.Name = "PictureBox76"
        Me.PictureBox76.Size = New System.Drawing.Size(18, 18)
        Me.PictureBox76.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox76.TabIndex = 47
        Me.PictureBox76.TabStop = False
        '
        'PictureBox13
        '
        Me.PictureBox13.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox13.Image = CType(resources.GetObject("PictureBox13.Image"), System.Drawing.Image)
        Me.PictureBox13.Location = New System.Drawing.Point(60, 120)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox13.TabIndex = 23
        Me.PictureBox13.TabStop = False
        '
        'GroupBox22
        '
        Me.GroupBox22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox22.Controls.Add(Me.Label556)
        Me.GroupBox22.Controls.Add(Me.CheckBox42)
        Me.GroupBox22.Controls.Add(Me.Label243)
        Me.GroupBox22.Controls.Add(Me.CheckBox43)
        Me.GroupBox22.Controls.Add(Me.Label245)
        Me.GroupBox22.Controls.Add(Me.Button22)
        Me.GroupBox22.Controls.Add(Me.Label253)
        Me.GroupBox22.Controls.Add(Me.Label254)
        Me.GroupBox22.Controls.Add(Me.Label256)
        Me.GroupBox22.Controls.Add(Me.Label258)
        Me.GroupBox22.Controls.Add(Me.Label260)
        Me.GroupBox22.Controls.Add(Me.Label262)
        Me.GroupBox22.Controls.Add(Me.Label263)
        Me.GroupBox22.Controls.Add(Me.Label264)
        Me.GroupBox22.Controls.Add(Me.PictureBox316)
        Me.GroupBox22.Controls.Add(Me.PictureBox267)
        Me.GroupBox22.Controls.Add(Me.PictureBox230)
        Me.GroupBox22.Controls.Add(Me.PictureBox181)
        Me.GroupBox22.Controls.Add(Me.PictureBox182)
        Me.GroupBox22.Controls.Add(Me.PictureBox102)
        Me.GroupBox22.Controls.Add(Me.PictureBox103)
        Me.GroupBox22.Controls.Add(Me.PictureBox21)
        Me.GroupBox22.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox22.ForeColor = System.Drawing.Color.Black
        Me.GroupBox22.Location = New System.Drawing.Point(572, 274)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(183, 232)
        Me.GroupBox22.TabIndex = 45
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "کنسول شماره 21"
        '
        'Label556
        '
        Me.Label556.AutoSize = True
        Me.Label556.BackColor = System.Drawing.Color.Transparent
        Me.Label556.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label556.Location = New System.Drawing.Point(8, 117)
        Me.Label556.Name = "Label556"
        Me.Label556.Size = New System.Drawing.Size(14, 16)
        Me.Label556.TabIndex = 84
        Me.Label556.Text = "-"
        '
        'CheckBox42
        '
        Me.CheckBox42.AutoSize = True
        Me.CheckBox42.Location = New System.Drawing.Point(124, 171)
        Me.CheckBox42.Name = "CheckBox42"
        Me.CheckBox42.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox42.TabIndex = 80
        Me.CheckBox42.UseVisualStyleBackColor = True
        Me.CheckBox42.Visible = False
        '
        'Label243
        '
        Me.Label243.AutoSize = True
        Me.Label243.Location = New System.Drawing.Point(18, 167)
        Me.Label243.Name = "Label243"
        Me.Label243.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label243.Size = New System.Drawing.Size(16, 16)
        Me.Label243.TabIndex = 78
        Me.Label243.Text = "0"
        Me.Label243.Visible = False
        '
        'CheckBox43
        '
        Me.CheckBox43.AutoSize = True
        Me.CheckBox43.Location = New System.Drawing.Point(124, 149)
        Me.CheckBox43.Name = "CheckBox43"
        Me.CheckBox43.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox43.TabIndex = 77
        Me.CheckBox43.UseVisualStyleBackColor = True
        Me.CheckBox43.Visible = False
        '
        'Label245
        '
        Me.Label245.AutoSize = True
        Me.Label245.Location = New System.Drawing.Point(18, 145)
        Me.Label245.Name = "Label245"
        Me.Label245.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label245.Size = New System.Drawing.Size(16, 16)
        Me.Label245.TabIndex = 75
        Me.Label245.Text = "0"
        Me.Label245.Visible = False
        '
        'Button22
        '
        Me.Button22.Location = New System.Drawing.Point(104, 186)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(75, 39)
        Me.Button22.TabIndex = 12
        Me.Button22.Text = "شروع"
        Me.Button22.UseVisualStyleBackColor = True
        '
        'Label253
        '
        Me.Label253.AutoSize = True
        Me.Label253.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label253.Location = New System.Drawing.Point(5, 117)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(16, 16)
        Me.Label253.TabIndex = 11
        Me.Label253.Text = "0"
        Me.Label253.Visible = False
        '
        'Label254
        '
        Me.Label254.AutoSize = True
        Me.Label254.BackColor = System.Drawing.Color.Transparent
        Me.Label254.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label254.Location = New System.Drawing.Point(122, 117)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(52, 16)
        Me.Label254.TabIndex = 10
        Me.Label254.Text = "کنسول"
        '
        'Label256
        '
        Me.Label256.AutoSize = True
        Me.Label256.BackColor = System.Drawing.Color.Transparent
        Me.Label256.Location = New System.Drawing.Point(5, 94)
        Me.Label256.Name = "Label256"
        Me.Label256.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label256.Size = New System.Drawing.Size(66, 16)
        Me.Label256.TabIndex = 8
        Me.Label256.Text = "00:00:00"
        '
        'Label258
        '
        Me.Label258.AutoSize = True
        Me.Label258.BackColor = System.Drawing.Color.Transparent
        Me.Label258.Location = New System.Drawing.Point(139, 92)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(35, 16)
        Me.Label258.TabIndex = 6
        Me.Label258.Text = "مدت"
        '
        'Label260
        '
        Me.Label260.AutoSize = True
        Me.Label260.BackColor = System.Drawing.Color.Transparent
        Me.Label260.Location = New System.Drawing.Point(127, 66)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(45, 16)
        Me.Label260.TabIndex = 4
        Me.Label260.Text = "شروع"
        '
        'Label262
        '
        Me.Label262.AutoSize = True
        Me.Label262.BackColor = System.Drawing.Color.Transparent
        Me.Label262.Location = New System.Drawing.Point(5, 71)
        Me.Label262.Name = "Label262"
        Me.Label262.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label262.Size = New System.Drawing.Size(66, 16)
        Me.Label262.TabIndex = 2
        Me.Label262.Text = "00:00:00"
        '
        'Label263
        '
        Me.Label263.AutoSize = True
        Me.Label263.BackColor = System.Drawing.Color.Transparent
        Me.Label263.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label263.ForeColor = System.Drawing.Color.Green
        Me.Label263.Location = New System.Drawing.Point(13, 47)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(20, 16)
        Me.Label263.TabIndex = 1
        Me.Label263.Text = "نام"
        '
        'Label264
        '
        Me.Label264.AutoSize = True
        Me.Label264.BackColor = System.Drawing.Color.Transparent
        Me.Label264.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label264.ForeColor = System.Drawing.Color.Blue
        Me.Label264.Location = New System.Drawing.Point(20, 27)
        Me.Label264.Name = "Label264"
        Me.Label264.Size = New System.Drawing.Size(52, 16)
        Me.Label264.TabIndex = 0
        Me.Label264.Text = "کد مشتری"
        '
        'PictureBox316
        '
        Me.PictureBox316.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox316.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox316.Image = My.Resources.Resources.GH__1_
        Me.PictureBox316.Location = New System.Drawing.Point(66, 200)
        Me.PictureBox316.Name = "PictureBox316"
        Me.PictureBox316.Size = New System.Drawing.Size(24, 26)
        Me.PictureBox316.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox316.TabIndex = 83
        Me.PictureBox316.TabStop = False
        '
        'PictureBox267
        '
        Me.PictureBox267.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox267.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox267.Image = CType(resources.GetObject("PictureBox267.Image"), System.Drawing.Image)
        Me.PictureBox267.Location = New System.Drawing.Point(6, 12)
        Me.PictureBox267.Name = "PictureBox267"
        Me.PictureBox267.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox267.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox267.TabIndex = 82
        Me.PictureBox267.TabStop = False
        '
        'PictureBox230
        '
        Me.PictureBox230.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox230.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox230.Image = CType(resources.GetObject("PictureBox230.Image"), System.Drawing.Image)
        Me.PictureBox230.Location = New System.Drawing.Point(10, 175)
        Me.PictureBox230.Name = "PictureBox230"
        Me.PictureBox230.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox230.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox230.TabIndex = 81
        Me.PictureBox230.TabStop = False
        '
        'PictureBox181
        '
        Me.PictureBox181.Image = CType(resources.GetObject("PictureBox181.Image"), System.Drawing.Image)
        Me.PictureBox181.Location = New System.Drawing.Point(94, 167)
        Me.PictureBox181.Name = "PictureBox181"
        Me.PictureBox181.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox181.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox181.TabIndex = 79
        Me.PictureBox181.TabStop = False
        Me.PictureBox181.Visible = False
        '
        'PictureBox182
        '
        Me.PictureBox182.Image = CType(resources.GetObject("PictureBox182.Image"), System.Drawing.Image)
        Me.PictureBox182.Location = New System.Drawing.Point(94, 145)
        Me.PictureBox182.Name = "PictureBox182"
        Me.PictureBox182.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox182.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox182.TabIndex = 76
        Me.PictureBox182.TabStop = False
        Me.PictureBox182.Visible = False
        '
        'PictureBox102
        '
        Me.PictureBox102.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox102.Image = CType(resources.GetObject("PictureBox102.Image"), System.Drawing.Image)
        Me.PictureBox102.Location = New System.Drawing.Point(107, 71)
        Me.PictureBox102.Name = "PictureBox102"
        Me.PictureBox102.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox102.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox102.TabIndex = 48
        Me.PictureBox102.TabStop = False
        '
        'PictureBox103
        '
        Me.PictureBox103.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox103.Image = CType(resources.GetObject("PictureBox103.Image"), System.Drawing.Image)
        Me.PictureBox103.Location = New System.Drawing.Point(142, 30)
        Me.PictureBox103.Name = "PictureBox103"
        Me.PictureBox103.Size = New System.Drawing.Size(18, 18)
        Me.PictureBox103.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox103.TabIndex = 47
        Me.PictureBox103.TabStop = False
        '
        'PictureBox21
        '
        Me.PictureBox21.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox21.Image = CType(resources.GetObject("PictureBox21.Image"), System.Drawing.Image)
        Me.PictureBox21.Location = New System.Drawing.Point(60, 120)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox21.TabIndex = 31
        Me.PictureBox21.TabStop = False
        '
        'GroupBox16
        '
        Me.GroupBox16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox16.Controls.Add(Me.Label550)
        Me.GroupBox16.Controls.Add(Me.CheckBox30)
        Me.GroupBox16.Controls.Add(Me.Label183)
        Me.GroupBox16.Controls.Add(Me.CheckBox31)
        Me.GroupBox16.Controls.Add(Me.Label185)
        Me.GroupBox16.Controls.Add(Me.Button16)
        Me.GroupBox16.Controls.Add(Me.Label181)
        Me.GroupBox16.Controls.Add(Me.Label182)
        Me.GroupBox16.Controls.Add(Me.Label184)
        Me.GroupBox16.Controls.Add(Me.Label186)
        Me.GroupBox16.Controls.Add(Me.Label188)
        Me.GroupBox16.Controls.Add(Me.Label190)
        Me.GroupBox16.Controls.Add(Me.Label191)
        Me.GroupBox16.Controls.Add(Me.Label192)
        Me.GroupBox16.Controls.Add(Me.PictureBox310)
        Me.GroupBox16.Controls.Add(Me.PictureBox261)
        Me.GroupBox16.Controls.Add(Me.PictureBox222)
        Me.GroupBox16.Controls.Add(Me.PictureBox86)
        Me.GroupBox16.Controls.Add(Me.PictureBox89)
        Me.GroupBox16.Controls.Add(Me.PictureBox81)
        Me.GroupBox16.Controls.Add(Me.PictureBox82)
        Me.GroupBox16.Controls.Add(Me.PictureBox15)
        Me.GroupBox16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox16.ForeColor = System.Drawing.Color.Black
        Me.GroupBox16.Location = New System.Drawing.Point(572, 2)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(183, 232)
        Me.GroupBox16.TabIndex = 39
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "کنسول شماره 15"
        '
        'Label550
        '
        Me.Label550.AutoSize = True
        Me.Label550.BackColor = System.Drawing.Color.Transparent
        Me.Label550.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label550.Location = New System.Drawing.Point(8, 117)
        Me.Label550.Name = "Label550"
        Me.Label550.Size = New System.Drawing.Size(14, 16)
        Me.Label550.TabIndex = 85
        Me.Label550.Text = "-"
        '
        'CheckBox30
        '
        Me.CheckBox30.AutoSize = True
        Me.CheckBox30.Location = New System.Drawing.Point(124, 173)
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox30.TabIndex = 80
        Me.CheckBox30.UseVisualStyleBackColor = True
        Me.CheckBox30.Visible = False
        '
        'Label183
        '
        Me.Label183.AutoSize = True
        Me.Label183.Location = New System.Drawing.Point(18, 169)
        Me.Label183.Name = "Label183"
        Me.Label183.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label183.Size = New System.Drawing.Size(16, 16)
        Me.Label183.TabIndex = 78
        Me.Label183.Text = "0"
        Me.Label183.Visible = False
        '
        'CheckBox31
        '
        Me.CheckBox31.AutoSize = True
        Me.CheckBox31.Location = New System.Drawing.Point(124, 151)
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox31.TabIndex = 77
        Me.CheckBox31.UseVisualStyleBackColor = True
        Me.CheckBox31.Visible = False
        '
        'Label185
        '
        Me.Label185.AutoSize = True
        Me.Label185.Location = New System.Drawing.Point(18, 147)
        Me.Label185.Name = "Label185"
        Me.Label185.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label185.Size = New System.Drawing.Size(16, 16)
        Me.Label185.TabIndex = 75
        Me.Label185.Text = "0"
        Me.Label185.Visible = False
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(104, 186)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(75, 39)
        Me.Button16.TabIndex = 12
        Me.Button16.Text = "شروع"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Label181
        '
        Me.Label181.AutoSize = True
        Me.Label181.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label181.Location = New System.Drawing.Point(5, 117)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(16, 16)
        Me.Label181.TabIndex = 11
        Me.Label181.Text = "0"
        Me.Label181.Visible = False
        '
        'Label182
        '
        Me.Label182.AutoSize = True
        Me.Label182.BackColor = System.Drawing.Color.Transparent
        Me.Label182.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label182.Location = New System.Drawing.Point(122, 117)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(52, 16)
        Me.Label182.TabIndex = 10
        Me.Label182.Text = "کنسول"
        '
        'Label184
        '
        Me.Label184.AutoSize = True
        Me.Label184.BackColor = System.Drawing.Color.Transparent
        Me.Label184.Location = New System.Drawing.Point(5, 94)
        Me.Label184.Name = "Label184"
        Me.Label184.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label184.Size = New System.Drawing.Size(66, 16)
        Me.Label184.TabIndex = 8
        Me.Label184.Text = "00:00:00"
        '
        'Label186
        '
        Me.Label186.AutoSize = True
        Me.Label186.BackColor = System.Drawing.Color.Transparent
        Me.Label186.Location = New System.Drawing.Point(139, 92)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(35, 16)
        Me.Label186.TabIndex = 6
        Me.Label186.Text = "مدت"
        '
        'Label188
        '
        Me.Label188.AutoSize = True
        Me.Label188.BackColor = System.Drawing.Color.Transparent
        Me.Label188.Location = New System.Drawing.Point(127, 66)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(45, 16)
        Me.Label188.TabIndex = 4
        Me.Label188.Text = "شروع"
        '
        'Label190
        '
        Me.Label190.AutoSize = True
        Me.Label190.BackColor = System.Drawing.Color.Transparent
        Me.Label190.Location = New System.Drawing.Point(5, 71)
        Me.Label190.Name = "Label190"
        Me.Label190.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label190.Size = New System.Drawing.Size(66, 16)
        Me.Label190.TabIndex = 2
        Me.Label190.Text = "00:00:00"
        '
        'Label191
        '
        Me.Label191.AutoSize = True
        Me.Label191.BackColor = System.Drawing.Color.Transparent
        Me.Label191.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label191.ForeColor = System.Drawing.Color.Green
        Me.Label191.Location = New System.Drawing.Point(13, 47)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(20, 16)
        Me.Label191.TabIndex = 1
        Me.Label191.Text = "نام"
        '
        'Label192
        '
        Me.Label192.AutoSize = True
        Me.Label192.BackColor = System.Drawing.Color.Transparent
        Me.Label192.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label192.ForeColor = System.Drawing.Color.Blue
        Me.Label192.Location = New System.Drawing.Point(13, 31)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(52, 16)
        Me.Label192.TabIndex = 0
        Me.Label192.Text = "کد مشتری"
        '
        'PictureBox310
        '
        Me.PictureBox310.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox310.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox310.Image = My.Resources.Resources.GH__1_
        Me.PictureBox310.Location = New System.Drawing.Point(66, 201)
        Me.PictureBox310.Name = "PictureBox310"
        Me.PictureBox310.Size = New System.Drawing.Size(24, 26)
        Me.PictureBox310.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox310.TabIndex = 84
        Me.PictureBox310.TabStop = False
        '
        'PictureBox261
        '
        Me.PictureBox261.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox261.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox261.Image = CType(resources.GetObject("PictureBox261.Image"), System.Drawing.Image)
        Me.PictureBox261.Location = New System.Drawing.Point(6, 12)
        Me.PictureBox261.Name = "PictureBox261"
        Me.PictureBox261.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox261.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox261.TabIndex = 83
        Me.PictureBox261.TabStop = False
        '
        'PictureBox222
        '
        Me.PictureBox222.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox222.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox222.Image = CType(resources.GetObject("PictureBox222.Image"), System.Drawing.Image)
        Me.PictureBox222.Location = New System.Drawing.Point(10, 175)
        Me.PictureBox222.Name = "PictureBox222"
        Me.PictureBox222.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox222.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox222.TabIndex = 82
        Me.PictureBox222.TabStop = False
        '
        'PictureBox86
        '
        Me.PictureBox86.Image = CType(resources.GetObject("PictureBox86.Image"), System.Drawing.Image)
        Me.PictureBox86.Location = New System.Drawing.Point(94, 169)
        Me.PictureBox86.Name = "PictureBox86"
        Me.PictureBox86.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox86.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox86.TabIndex = 79
        Me.PictureBox86.TabStop = False
        Me.PictureBox86.Visible = False
        '
        'PictureBox89
        '
        Me.PictureBox89.Image = CType(resources.GetObject("PictureBox89.Image"), System.Drawing.Image)
        Me.PictureBox89.Location = New System.Drawing.Point(94, 147)
        Me.PictureBox89.Name = "PictureBox89"
        Me.PictureBox89.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox89.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox89.TabIndex = 76
        Me.PictureBox89.TabStop = False
        Me.PictureBox89.Visible = False
        '
        'PictureBox81
        '
        Me.PictureBox81.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox81.Image = CType(resources.GetObject("PictureBox81.Image"), System.Drawing.Image)
        Me.PictureBox81.Location = New System.Drawing.Point(107, 71)
        Me.PictureBox81.Name = "PictureBox81"
        Me.PictureBox81.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox81.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox81.TabIndex = 48
        Me.PictureBox81.TabStop = False
        '
        'PictureBox82
        '
        Me.PictureBox82.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox82.Image = CType(resources.GetObject("PictureBox82.Image"), System.Drawing.Image)
        Me.PictureBox82.Location = New System.Drawing.Point(142, 30)
        Me.PictureBox82.Name = "PictureBox82"
        Me.PictureBox82.Size = New System.Drawing.Size(18, 18)
        Me.PictureBox82.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox82.TabIndex = 47
        Me.PictureBox82.TabStop = False
        '
        'PictureBox15
        '
        Me.PictureBox15.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox15.Image = CType(resources.GetObject("PictureBox15.Image"), System.Drawing.Image)
        Me.PictureBox15.Location = New System.Drawing.Point(60, 120)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox15.TabIndex = 25
        Me.PictureBox15.TabStop = False
        '
        'GroupBox24
        '
        Me.GroupBox24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox24.Controls.Add(Me.Label554)
        Me.GroupBox24.Controls.Add(Me.CheckBox38)
        Me.GroupBox24.Controls.Add(Me.Label219)
        Me.GroupBox24.Controls.Add(Me.CheckBox39)
        Me.GroupBox24.Controls.Add(Me.Label221)
        Me.GroupBox24.Controls.Add(Me.Button24)
        Me.GroupBox24.Controls.Add(Me.Label277)
        Me.GroupBox24.Controls.Add(Me.Label278)
        Me.GroupBox24.Controls.Add(Me.Label280)
        Me.GroupBox24.Controls.Add(Me.Label282)
        Me.GroupBox24.Controls.Add(Me.Label284)
        Me.GroupBox24.Controls.Add(Me.Label286)
        Me.GroupBox24.Controls.Add(Me.Label287)
        Me.GroupBox24.Controls.Add(Me.Label288)
        Me.GroupBox24.Controls.Add(Me.PictureBox314)
        Me.GroupBox24.Controls.Add(Me.PictureBox265)
        Me.GroupBox24.Controls.Add(Me.PictureBox232)
        Me.GroupBox24.Controls.Add(Me.PictureBox177)
        Me.GroupBox24.Controls.Add(Me.PictureBox178)
        Me.GroupBox24.Controls.Add(Me.PictureBox108)
        Me.GroupBox24.Controls.Add(Me.PictureBox109)
        Me.GroupBox24.Controls.Add(Me.PictureBox19)
        Me.GroupBox24.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox24.ForeColor = System.Drawing.Color.Black
        Me.GroupBox24.Location = New System.Drawing.Point(946, 274)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(183, 232)
        Me.GroupBox24.TabIndex = 43
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "کنسول شماره 19"
        '
        'Label554
        '
        Me.Label554.AutoSize = True
        Me.Label554.BackColor = System.Drawing.Color.Transparent
        Me.Label554.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label554.Location = New System.Drawing.Point(8, 117)
        Me.Label554.Name = "Label554"
        Me.Label554.Size = New System.Drawing.Size(14, 16)
        Me.Label554.TabIndex = 84
        Me.Label554.Text = "-"
        '
        'CheckBox38
        '
        Me.CheckBox38.AutoSize = True
        Me.CheckBox38.Location = New System.Drawing.Point(124, 173)
        Me.CheckBox38.Name = "CheckBox38"
        Me.CheckBox38.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox38.TabIndex = 80
        Me.CheckBox38.UseVisualStyleBackColor = True
        Me.CheckBox38.Visible = False
        '
        'Label219
        '
        Me.Label219.AutoSize = True
        Me.Label219.Location = New System.Drawing.Point(18, 169)
        Me.Label219.Name = "Label219"
        Me.Label219.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label219.Size = New System.Drawing.Size(16, 16)
        Me.Label219.TabIndex = 78
        Me.Label219.Text = "0"
        Me.Label219.Visible = False
        '
        'CheckBox39
        '
        Me.CheckBox39.AutoSize = True
        Me.CheckBox39.Location = New System.Drawing.Point(124, 151)
        Me.CheckBox39.Name = "CheckBox39"
        Me.CheckBox39.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox39.TabIndex = 77
        Me.CheckBox39.UseVisualStyleBackColor = True
        Me.CheckBox39.Visible = False
        '
        'Label221
        '
        Me.Label221.AutoSize = True
        Me.Label221.Location = New System.Drawing.Point(18, 147)
        Me.Label221.Name = "Label221"
        Me.Label221.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label221.Size = New System.Drawing.Size(16, 16)
        Me.Label221.TabIndex = 75
        Me.Label221.Text = "0"
        Me.Label221.Visible = False
        '
        'Button24
        '
        Me.Button24.Location = New System.Drawing.Point(104, 186)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(75, 39)
        Me.Button24.TabIndex = 12
        Me.Button24.Text = "شروع"
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Label277
        '
        Me.Label277.AutoSize = True
        Me.Label277.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label277.Location = New System.Drawing.Point(5, 117)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(16, 16)
        Me.Label277.TabIndex = 11
        Me.Label277.Text = "0"
        Me.Label277.Visible = False
        '
        'Label278
        '
        Me.Label278.AutoSize = True
        Me.Label278.BackColor = System.Drawing.Color.Transparent
        Me.Label278.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label278.Location = New System.Drawing.Point(122, 117)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New System.Drawing.Size(52, 16)
        Me.Label278.TabIndex = 10
        Me.Label278.Text = "کنسول"
        '
        'Label280
        '
        Me.Label280.AutoSize = True
        Me.Label280.BackColor = System.Drawing.Color.Transparent
        Me.Label280.Location = New System.Drawing.Point(5, 94)
        Me.Label280.Name = "Label280"
        Me.Label280.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label280.Size = New System.Drawing.Size(66, 16)
        Me.Label280.TabIndex = 8
        Me.Label280.Text = "00:00:00"
        '
        'Label282
        '
        Me.Label282.AutoSize = True
        Me.Label282.BackColor = System.Drawing.Color.Transparent
        Me.Label282.Location = New System.Drawing.Point(139, 92)
        Me.Label282.Name = "Label282"
        Me.Label282.Size = New System.Drawing.Size(35, 16)
        Me.Label282.TabIndex = 6
        Me.Label282.Text = "مدت"
        '
        'Label284
        '
        Me.Label284.AutoSize = True
        Me.Label284.BackColor = System.Drawing.Color.Transparent
        Me.Label284.Location = New System.Drawing.Point(127, 66)
        Me.Label284.Name = "Label284"
        Me.Label284.Size = New System.Drawing.Size(45, 16)
        Me.Label284.TabIndex = 4
        Me.Label284.Text = "شروع"
        '
        'Label286
        '
        Me.Label286.AutoSize = True
        Me.Label286.BackColor = System.Drawing.Color.Transparent
        Me.Label286.Location = New System.Drawing.Point(5, 71)
        Me.Label286.Name = "Label286"
        Me.Label286.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label286.Size = New System.Drawing.Size(66, 16)
        Me.Label286.TabIndex = 2
        Me.Label286.Text = "00:00:00"
        '
        'Label287
        '
        Me.Label287.AutoSize = True
        Me.Label287.BackColor = System.Drawing.Color.Transparent
        Me.Label287.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label287.ForeColor = System.Drawing.Color.Green
        Me.Label287.Location = New System.Drawing.Point(13, 47)
        Me.Label287.Name = "Label287"
        Me.Label287.Size = New System.Drawing.Size(20, 16)
        Me.Label287.TabIndex = 1
        Me.Label287.Text = "نام"
        '
        'Label288
        '
        Me.Label288.AutoSize = True
        Me.Label288.BackColor = System.Drawing.Color.Transparent
        Me.Label288.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label288.ForeColor = System.Drawing.Color.Blue
        Me.Label288.Location = New System.Drawing.Point(20, 27)
        Me.Label288.Name = "Label288"
        Me.Label288.Size = New System.Drawing.Size(52, 16)
        Me.Label288.TabIndex = 0
        Me.Label288.Text = "کد مشتری"
        '
        'PictureBox314
        '
        Me.PictureBox314.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox314.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox314.Image = My.Resources.Resources.GH__1_
        Me.PictureBox314.Location = New System.Drawing.Point(66, 199)
        Me.PictureBox314.Name = "PictureBox314"
        Me.PictureBox314.Size = New System.Drawing.Size(24, 26)
        Me.PictureBox314.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox314.TabIndex = 83
        Me.PictureBox314.TabStop = False
        '
        'PictureBox265
        '
        Me.PictureBox265.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox265.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox265.Image = CType(resources.GetObject("PictureBox265.Image"), System.Drawing.Image)
        Me.PictureBox265.Location = New System.Drawing.Point(6, 12)
        Me.PictureBox265.Name = "PictureBox265"
        Me.PictureBox265.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox265.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox265.TabIndex = 82
        Me.PictureBox265.TabStop = False
        '
        'PictureBox232
        '
        Me.PictureBox232.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox232.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox232.Image = CType(resources.GetObject("PictureBox232.Image"), System.Drawing.Image)
        Me.PictureBox232.Location = New System.Drawing.Point(10, 175)
        Me.PictureBox232.Name = "PictureBox232"
        Me.PictureBox232.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox232.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox232.TabIndex = 81
        Me.PictureBox232.TabStop = False
        '
        'PictureBox177
        '
        Me.PictureBox177.Image = CType(resources.GetObject("PictureBox177.Image"), System.Drawing.Image)
        Me.PictureBox177.Location = New System.Drawing.Point(94, 169)
        Me.PictureBox177.Name = "PictureBox177"
        Me.PictureBox177.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox177.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox177.TabIndex = 79
        Me.PictureBox177.TabStop = False
        Me.PictureBox177.Visible = False
        '
        'PictureBox178
        '
        Me.PictureBox178.Image = CType(resources.GetObject("PictureBox178.Image"), System.Drawing.Image)
        Me.PictureBox178.Location = New System.Drawing.Point(94, 147)
        Me.PictureBox178.Name = "PictureBox178"
        Me.PictureBox178.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox178.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox178.TabIndex = 76
        Me.PictureBox178.TabStop = False
        Me.PictureBox178.Visible = False
        '
        'PictureBox108
        '
        Me.PictureBox108.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox108.Image = CType(resources.GetObject("PictureBox108.Image"), System.Drawing.Image)
        Me.PictureBox108.Location = New System.Drawing.Point(107, 71)
        Me.PictureBox108.Name = "PictureBox108"
        Me.PictureBox108.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox108.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox108.TabIndex = 48
        Me.PictureBox108.TabStop = False
        '
        'PictureBox109
        '
        Me.PictureBox109.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox109.Image = CType(resources.GetObject("PictureBox109.Image"), System.Drawing.Image)
        Me.PictureBox109.Location = New System.Drawing.Point(142, 30)
        Me.PictureBox109.Name = "PictureBox109"
        Me.PictureBox109.Size = New System.Drawing.Size(18, 18)
        Me.PictureBox109.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox109.TabIndex = 47
        Me.PictureBox109.TabStop = False
        '
        'PictureBox19
        '
        Me.PictureBox19.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox19.Image = CType(resources.GetObject("PictureBox19.Image"), System.Drawing.Image)
        Me.PictureBox19.Location = New System.Drawing.Point(60, 120)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox19.TabIndex = 29
        Me.PictureBox19.TabStop = False
        '
        'GroupBox17
        '
        Me.GroupBox17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox17.Controls.Add(Me.Label549)
        Me.GroupBox17.Controls.Add(Me.CheckBox28)
        Me.GroupBox17.Controls.Add(Me.Button17)
        Me.GroupBox17.Controls.Add(Me.Label193)
        Me.GroupBox17.Controls.Add(Me.Label171)
        Me.GroupBox17.Controls.Add(Me.Label194)
        Me.GroupBox17.Controls.Add(Me.CheckBox29)
        Me.GroupBox17.Controls.Add(Me.Label196)
        Me.GroupBox17.Controls.Add(Me.Label173)
        Me.GroupBox17.Controls.Add(Me.Label198)
        Me.GroupBox17.Controls.Add(Me.Label200)
        Me.GroupBox17.Controls.Add(Me.Label202)
        Me.GroupBox17.Controls.Add(Me.Label203)
        Me.GroupBox17.Controls.Add(Me.Label204)
        Me.GroupBox17.Controls.Add(Me.PictureBox309)
        Me.GroupBox17.Controls.Add(Me.PictureBox260)
        Me.GroupBox17.Controls.Add(Me.PictureBox223)
        Me.GroupBox17.Controls.Add(Me.PictureBox80)
    End Sub
End Class
