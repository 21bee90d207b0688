Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'GroupBox28
        '
        Me.GroupBox28.Controls.Add(Me.PictureBox139)
        Me.GroupBox28.Controls.Add(Me.PictureBox28)
        Me.GroupBox28.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox28.ForeColor = System.Drawing.Color.Black
        Me.GroupBox28.Location = New System.Drawing.Point(572, 274)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(183, 232)
        Me.GroupBox28.TabIndex = 45
        Me.GroupBox28.TabStop = False
        Me.GroupBox28.Text = "کنسول شماره 33"
        '
        'Label568
        '
        Me.Label568.AutoSize = True
        Me.Label568.BackColor = System.Drawing.Color.Transparent
        Me.Label568.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label568.Location = New System.Drawing.Point(8, 118)
        Me.Label568.Name = "Label568"
        Me.Label568.Size = New System.Drawing.Size(14, 16)
        Me.Label568.TabIndex = 91
        Me.Label568.Text = "-"
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(32, -5)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(142, 23)
        Me.TextBox21.TabIndex = 89
        Me.TextBox21.Visible = False
        '
        'CheckBox66
        '
        Me.CheckBox66.AutoSize = True
        Me.CheckBox66.Location = New System.Drawing.Point(124, 175)
        Me.CheckBox66.Name = "CheckBox66"
        Me.CheckBox66.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox66.TabIndex = 86
        Me.CheckBox66.UseVisualStyleBackColor = True
        Me.CheckBox66.Visible = False
        '
        'Label400
        '
        Me.Label400.AutoSize = True
        Me.Label400.Location = New System.Drawing.Point(18, 171)
        Me.Label400.Name = "Label400"
        Me.Label400.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label400.Size = New System.Drawing.Size(16, 16)
        Me.Label400.TabIndex = 84
        Me.Label400.Text = "0"
        Me.Label400.Visible = False
        '
        'CheckBox67
        '
        Me.CheckBox67.AutoSize = True
        Me.CheckBox67.Location = New System.Drawing.Point(124, 153)
        Me.CheckBox67.Name = "CheckBox67"
        Me.CheckBox67.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox67.TabIndex = 83
        Me.CheckBox67.UseVisualStyleBackColor = True
        Me.CheckBox67.Visible = False
        '
        'Label401
        '
        Me.Label401.AutoSize = True
        Me.Label401.Location = New System.Drawing.Point(18, 149)
        Me.Label401.Name = "Label401"
        Me.Label401.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label401.Size = New System.Drawing.Size(16, 16)
        Me.Label401.TabIndex = 81
        Me.Label401.Text = "0"
        Me.Label401.Visible = False
        '
        'Button28
        '
        Me.Button28.Location = New System.Drawing.Point(104, 188)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(75, 39)
        Me.Button28.TabIndex = 12
        Me.Button28.Text = "شروع"
        Me.Button28.UseVisualStyleBackColor = True
        '
        'Label187
        '
        Me.Label187.AutoSize = True
        Me.Label187.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label187.Location = New System.Drawing.Point(5, 117)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(16, 16)
        Me.Label187.TabIndex = 11
        Me.Label187.Text = "0"
        Me.Label187.Visible = False
        '
        'Label189
        '
        Me.Label189.AutoSize = True
        Me.Label189.BackColor = System.Drawing.Color.Transparent
        Me.Label189.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label189.Location = New System.Drawing.Point(123, 117)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(52, 16)
        Me.Label189.TabIndex = 10
        Me.Label189.Text = "کنسول"
        '
        'Label201
        '
        Me.Label201.AutoSize = True
        Me.Label201.BackColor = System.Drawing.Color.Transparent
        Me.Label201.Location = New System.Drawing.Point(5, 94)
        Me.Label201.Name = "Label201"
        Me.Label201.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label201.Size = New System.Drawing.Size(66, 16)
        Me.Label201.TabIndex = 8
        Me.Label201.Text = "00:00:00"
        '
        'Label213
        '
        Me.Label213.AutoSize = True
        Me.Label213.BackColor = System.Drawing.Color.Transparent
        Me.Label213.Location = New System.Drawing.Point(139, 92)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(35, 16)
        Me.Label213.TabIndex = 6
        Me.Label213.Text = "مدت"
        '
        'Label223
        '
        Me.Label223.AutoSize = True
        Me.Label223.BackColor = System.Drawing.Color.Transparent
        Me.Label223.Location = New System.Drawing.Point(127, 67)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(45, 16)
        Me.Label223.TabIndex = 4
        Me.Label223.Text = "شروع"
        '
        'Label225
        '
        Me.Label225.AutoSize = True
        Me.Label225.BackColor = System.Drawing.Color.Transparent
        Me.Label225.Location = New System.Drawing.Point(5, 71)
        Me.Label225.Name = "Label225"
        Me.Label225.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label225.Size = New System.Drawing.Size(66, 16)
        Me.Label225.TabIndex = 2
        Me.Label225.Text = "00:00:00"
        '
        'Label235
        '
        Me.Label235.AutoSize = True
        Me.Label235.BackColor = System.Drawing.Color.Transparent
        Me.Label235.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label235.ForeColor = System.Drawing.Color.Green
        Me.Label235.Location = New System.Drawing.Point(20, 47)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(20, 16)
        Me.Label235.TabIndex = 1
        Me.Label235.Text = "نام"
        '
        'Label237
        '
        Me.Label237.AutoSize = True
        Me.Label237.BackColor = System.Drawing.Color.Transparent
        Me.Label237.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label237.ForeColor = System.Drawing.Color.Blue
        Me.Label237.Location = New System.Drawing.Point(22, 32)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(52, 16)
        Me.Label237.TabIndex = 0
        Me.Label237.Text = "کد مشتری"
        '
        'PictureBox328
        '
        Me.PictureBox328.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox328.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox328.Image = Global.club6.My.Resources.Resources.GH__1_
        Me.PictureBox328.Location = New System.Drawing.Point(66, 201)
        Me.PictureBox328.Name = "PictureBox328"
        Me.PictureBox328.Size = New System.Drawing.Size(24, 26)
        Me.PictureBox328.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox328.TabIndex = 90
        Me.PictureBox328.TabStop = False
        '
        'PictureBox280
        '
        Me.PictureBox280.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox280.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox280.Image = CType(resources.GetObject("PictureBox280.Image"), System.Drawing.Image)
        Me.PictureBox280.Location = New System.Drawing.Point(6, 12)
        Me.PictureBox280.Name = "PictureBox280"
        Me.PictureBox280.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox280.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox280.TabIndex = 88
        Me.PictureBox280.TabStop = False
        '
        'PictureBox242
        '
        Me.PictureBox242.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox242.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox242.Image = CType(resources.GetObject("PictureBox242.Image"), System.Drawing.Image)
        Me.PictureBox242.Location = New System.Drawing.Point(10, 175)
        Me.PictureBox242.Name = "PictureBox242"
        Me.PictureBox242.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox242.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox242.TabIndex = 87
        Me.PictureBox242.TabStop = False
        '
        'PictureBox193
        '
        Me.PictureBox193.Image = CType(resources.GetObject("PictureBox193.Image"), System.Drawing.Image)
        Me.PictureBox193.Location = New System.Drawing.Point(94, 171)
        Me.PictureBox193.Name = "PictureBox193"
        Me.PictureBox193.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox193.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox193.TabIndex = 85
        Me.PictureBox193.TabStop = False
        Me.PictureBox193.Visible = False
        '
        'PictureBox194
        '
        Me.PictureBox194.Image = CType(resources.GetObject("PictureBox194.Image"), System.Drawing.Image)
        Me.PictureBox194.Location = New System.Drawing.Point(94, 149)
        Me.PictureBox194.Name = "PictureBox194"
        Me.PictureBox194.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox194.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox194.TabIndex = 82
        Me.PictureBox194.TabStop = False
        Me.PictureBox194.Visible = False
        '
        'PictureBox138
        '
        Me.PictureBox138.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox138.Image = CType(resources.GetObject("PictureBox138.Image"), System.Drawing.Image)
        Me.PictureBox138.Location = New System.Drawing.Point(107, 71)
        Me.PictureBox138.Name = "PictureBox138"
        Me.PictureBox138.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox138.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox138.TabIndex = 48
        Me.PictureBox138.TabStop = False
        '
        'PictureBox139
        '
        Me.PictureBox139.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox139.Image = CType(resources.GetObject("PictureBox139.Image"), System.Drawing.Image)
        Me.PictureBox139.Location = New System.Drawing.Point(142, 30)
        Me.PictureBox139.Name = "PictureBox139"
        Me.PictureBox139.Size = New System.Drawing.Size(18, 18)
        Me.PictureBox139.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox139.TabIndex = 47
        Me.PictureBox139.TabStop = False
        '
        'PictureBox28
        '
        Me.PictureBox28.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox28.Image = CType(resources.GetObject("PictureBox28.Image"), System.Drawing.Image)
        Me.PictureBox28.Location = New System.Drawing.Point(60, 118)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox28.TabIndex = 19
        Me.PictureBox28.TabStop = False
        '
        'GroupBox29
        '
        Me.GroupBox29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox29.Controls.Add(Me.Label567)
        Me.GroupBox29.Controls.Add(Me.TextBox22)
        Me.GroupBox29.Controls.Add(Me.CheckBox64)
        Me.GroupBox29.Controls.Add(Me.Label355)
        Me.GroupBox29.Controls.Add(Me.CheckBox65)
        Me.GroupBox29.Controls.Add(Me.Label399)
        Me.GroupBox29.Controls.Add(Me.Button29)
        Me.GroupBox29.Controls.Add(Me.Label247)
        Me.GroupBox29.Controls.Add(Me.Label249)
        Me.GroupBox29.Controls.Add(Me.Label261)
        Me.GroupBox29.Controls.Add(Me.Label273)
        Me.GroupBox29.Controls.Add(Me.Label283)
        Me.GroupBox29.Controls.Add(Me.Label285)
        Me.GroupBox29.Controls.Add(Me.Label289)
        Me.GroupBox29.Controls.Add(Me.Label290)
        Me.GroupBox29.Controls.Add(Me.PictureBox327)
        Me.GroupBox29.Controls.Add(Me.PictureBox281)
        Me.GroupBox29.Controls.Add(Me.PictureBox243)
        Me.GroupBox29.Controls.Add(Me.PictureBox191)
        Me.GroupBox29.Controls.Add(Me.PictureBox192)
        Me.GroupBox29.Controls.Add(Me.PictureBox141)
        Me.GroupBox29.Controls.Add(Me.PictureBox142)
        Me.GroupBox29.Controls.Add(Me.PictureBox29)
        Me.GroupBox29.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox29.ForeColor = System.Drawing.Color.Black
        Me.GroupBox29.Location = New System.Drawing.Point(757, 274)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Size = New System.Drawing.Size(183, 232)
        Me.GroupBox29.TabIndex = 44
        Me.GroupBox29.TabStop = False
        Me.GroupBox29.Text = "کنسول شماره 32"
        '
        'Label567
        '
        Me.Label567.AutoSize = True
        Me.Label567.BackColor = System.Drawing.Color.Transparent
        Me.Label567.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label567.Location = New System.Drawing.Point(8, 118)
        Me.Label567.Name = "Label567"
        Me.Label567.Size = New System.Drawing.Size(14, 16)
        Me.Label567.TabIndex = 91
        Me.Label567.Text = "-"
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(35, -5)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(142, 23)
        Me.TextBox22.TabIndex = 89
        Me.TextBox22.Visible = False
        '
        'CheckBox64
        '
        Me.CheckBox64.AutoSize = True
        Me.CheckBox64.Location = New System.Drawing.Point(123, 175)
        Me.CheckBox64.Name = "CheckBox64"
        Me.CheckBox64.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox64.TabIndex = 86
        Me.CheckBox64.UseVisualStyleBackColor = True
        Me.CheckBox64.Visible = False
        '
        'Label355
        '
        Me.Label355.AutoSize = True
        Me.Label355.Location = New System.Drawing.Point(17, 171)
        Me.Label355.Name = "Label355"
        Me.Label355.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label355.Size = New System.Drawing.Size(16, 16)
        Me.Label355.TabIndex = 84
        Me.Label355.Text = "0"
        Me.Label355.Visible = False
        '
        'CheckBox65
        '
        Me.CheckBox65.AutoSize = True
        Me.CheckBox65.Location = New System.Drawing.Point(123, 153)
        Me.CheckBox65.Name = "CheckBox65"
        Me.CheckBox65.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox65.TabIndex = 83
        Me.CheckBox65.UseVisualStyleBackColor = True
        Me.CheckBox65.Visible = False
        '
        'Label399
        '
        Me.Label399.AutoSize = True
        Me.Label399.Location = New System.Drawing.Point(17, 149)
        Me.Label399.Name = "Label399"
        Me.Label399.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label399.Size = New System.Drawing.Size(16, 16)
        Me.Label399.TabIndex = 81
        Me.Label399.Text = "0"
        Me.Label399.Visible = False
        '
        'Button29
        '
        Me.Button29.Location = New System.Drawing.Point(104, 188)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(75, 39)
        Me.Button29.TabIndex = 12
        Me.Button29.Text = "شروع"
        Me.Button29.UseVisualStyleBackColor = True
        '
        'Label247
        '
        Me.Label247.AutoSize = True
        Me.Label247.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label247.Location = New System.Drawing.Point(5, 117)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(16, 16)
        Me.Label247.TabIndex = 11
        Me.Label247.Text = "0"
        Me.Label247.Visible = False
        '
        'Label249
        '
        Me.Label249.AutoSize = True
        Me.Label249.BackColor = System.Drawing.Color.Transparent
        Me.Label249.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label249.Location = New System.Drawing.Point(123, 117)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(52, 16)
        Me.Label249.TabIndex = 10
        Me.Label249.Text = "کنسول"
        '
        'Label261
        '
        Me.Label261.AutoSize = True
        Me.Label261.BackColor = System.Drawing.Color.Transparent
        Me.Label261.Location = New System.Drawing.Point(5, 94)
        Me.Label261.Name = "Label261"
        Me.Label261.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label261.Size = New System.Drawing.Size(66, 16)
        Me.Label261.TabIndex = 8
        Me.Label261.Text = "00:00:00"
        '
        'Label273
        '
        Me.Label273.AutoSize = True
        Me.Label273.BackColor = System.Drawing.Color.Transparent
        Me.Label273.Location = New System.Drawing.Point(139, 92)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(35, 16)
        Me.Label273.TabIndex = 6
        Me.Label273.Text = "مدت"
        '
        'Label283
        '
        Me.Label283.AutoSize = True
        Me.Label283.BackColor = System.Drawing.Color.Transparent
        Me.Label283.Location = New System.Drawing.Point(127, 67)
        Me.Label283.Name = "Label283"
        Me.Label283.Size = New System.Drawing.Size(45, 16)
        Me.Label283.TabIndex = 4
        Me.Label283.Text = "شروع"
        '
        'Label285
        '
        Me.Label285.AutoSize = True
        Me.Label285.BackColor = System.Drawing.Color.Transparent
        Me.Label285.Location = New System.Drawing.Point(5, 71)
        Me.Label285.Name = "Label285"
        Me.Label285.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label285.Size = New System.Drawing.Size(66, 16)
        Me.Label285.TabIndex = 2
        Me.Label285.Text = "00:00:00"
        '
        'Label289
        '
        Me.Label289.AutoSize = True
        Me.Label289.BackColor = System.Drawing.Color.Transparent
        Me.Label289.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label289.ForeColor = System.Drawing.Color.Green
        Me.Label289.Location = New System.Drawing.Point(20, 47)
        Me.Label289.Name = "Label289"
        Me.Label289.Size = New System.Drawing.Size(20, 16)
        Me.Label289.TabIndex = 1
        Me.Label289.Text = "نام"
        '
        'Label290
        '
        Me.Label290.AutoSize = True
        Me.Label290.BackColor = System.Drawing.Color.Transparent
        Me.Label290.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label290.ForeColor = System.Drawing.Color.Blue
        Me.Label290.Location = New System.Drawing.Point(21, 32)
        Me.Label290.Name = "Label290"
        Me.Label290.Size = New System.Drawing.Size(52, 16)
        Me.Label290.TabIndex = 0
        Me.Label290.Text = "کد مشتری"
        '
        'PictureBox327
        '
        Me.PictureBox327.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox327.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox327.Image = Global.club6.My.Resources.Resources.GH__1_
        Me.PictureBox327.Location = New System.Drawing.Point(66, 201)
        Me.PictureBox327.Name = "PictureBox327"
        Me.PictureBox327.Size = New System.Drawing.Size(24, 26)
        Me.PictureBox327.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox327.TabIndex = 90
        Me.PictureBox327.TabStop = False
        '
        'PictureBox281
        '
        Me.PictureBox281.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox281.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox281.Image = CType(resources.GetObject("PictureBox281.Image"), System.Drawing.Image)
        Me.PictureBox281.Location = New System.Drawing.Point(6, 12)
        Me.PictureBox281.Name = "PictureBox281"
        Me.PictureBox281.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox281.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox281.TabIndex = 88
        Me.PictureBox281.TabStop = False
        '
        'PictureBox243
        '
        Me.PictureBox243.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox243.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox243.Image = CType(resources.GetObject("PictureBox243.Image"), System.Drawing.Image)
        Me.PictureBox243.Location = New System.Drawing.Point(10, 175)
        Me.PictureBox243.Name = "PictureBox243"
        Me.PictureBox243.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox243.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox243.TabIndex = 87
        Me.PictureBox243.TabStop = False
        '
        'PictureBox191
        '
        Me.PictureBox191.Image = CType(resources.GetObject("PictureBox191.Image"), System.Drawing.Image)
        Me.PictureBox191.Location = New System.Drawing.Point(93, 171)
        Me.PictureBox191.Name = "PictureBox191"
        Me.PictureBox191.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox191.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox191.TabIndex = 85
        Me.PictureBox191.TabStop = False
        Me.PictureBox191.Visible = False
        '
        'PictureBox192
        '
        Me.PictureBox192.Image = CType(resources.GetObject("PictureBox192.Image"), System.Drawing.Image)
        Me.PictureBox192.Location = New System.Drawing.Point(93, 149)
        Me.PictureBox192.Name = "PictureBox192"
        Me.PictureBox192.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox192.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox192.TabIndex = 82
        Me.PictureBox192.TabStop = False
        Me.PictureBox192.Visible = False
        '
        'PictureBox141
        '
        Me.PictureBox141.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox141.Image = CType(resources.GetObject("PictureBox141.Image"), System.Drawing.Image)
        Me.PictureBox141.Location = New System.Drawing.Point(107, 71)
        Me.PictureBox141.Name = "PictureBox141"
        Me.PictureBox141.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox141.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox141.TabIndex = 48
        Me.PictureBox141.TabStop = False
        '
        'PictureBox142
        '
        Me.PictureBox142.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox142.Image = CType(resources.GetObject("PictureBox142.Image"), System.Drawing.Image)
        Me.PictureBox142.Location = New System.Drawing.Point(142, 30)
        Me.PictureBox142.Name = "PictureBox142"
        Me.PictureBox142.Size = New System.Drawing.Size(18, 18)
        Me.PictureBox142.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox142.TabIndex = 47
        Me.PictureBox142.TabStop = False
        '
        'PictureBox29
        '
        Me.PictureBox29.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox29.Image = CType(resources.GetObject("PictureBox29.Image"), System.Drawing.Image)
        Me.PictureBox29.Location = New System.Drawing.Point(60, 118)
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox29.TabIndex = 18
        Me.PictureBox29.TabStop = False
        '
        'GroupBox30
        '
        Me.GroupBox30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox30.Controls.Add(Me.Label566)
        Me.GroupBox30.Controls.Add(Me.TextBox23)
        Me.GroupBox30.Controls.Add(Me.CheckBox62)
        Me.GroupBox30.Controls.Add(Me.Label345)
        Me.GroupBox30.Controls.Add(Me.CheckBox63)
        Me.GroupBox30.Controls.Add(Me.Label353)
        Me.GroupBox30.Controls.Add(Me.Button30)
        Me.GroupBox30.Controls.Add(Me.Label291)
        Me.GroupBox30.Controls.Add(Me.Label292)
        Me.GroupBox30.Controls.Add(Me.Label294)
        Me.GroupBox30.Controls.Add(Me.Label296)
        Me.GroupBox30.Controls.Add(Me.Label297)
        Me.GroupBox30.Controls.Add(Me.Label298)
        Me.GroupBox30.Controls.Add(Me.Label299)
        Me.GroupBox30.Controls.Add(Me.Label300)
        Me.GroupBox30.Controls.Add(Me.PictureBox326)
        Me.GroupBox30.Controls.Add(Me.PictureBox282)
        Me.GroupBox30.Controls.Add(Me.PictureBox244)
        Me.GroupBox30.Controls.Add(Me.PictureBox189)
        Me.GroupBox30.Controls.Add(Me.PictureBox190)
        Me.GroupBox30.Controls.Add(Me.PictureBox144)
        Me.GroupBox30.Controls.Add(Me.PictureBox145)
        Me.GroupBox30.Controls.Add(Me.PictureBox30)
        Me.GroupBox30.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox30.ForeColor = System.Drawing.Color.Black
        Me.GroupBox30.Location = New System.Drawing.Point(946, 274)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(183, 232)
        Me.GroupBox30.TabIndex = 43
        Me.GroupBox30.TabStop = False
        Me.GroupBox30.Text = "کنسول شماره 31"
        '
        'Label566
        '
        Me.Label566.AutoSize = True
        Me.Label566.BackColor = System.Drawing.Color.Transparent
        Me.Label566.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label566.Location = New System.Drawing.Point(8, 118)
        Me.Label566.Name = "Label566"
        Me.Label566.Size = New System.Drawing.Size(14, 16)
        Me.Label566.TabIndex = 91
        Me.Label566.Text = "-"
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(32, -2)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(142, 23)
        Me.TextBox23.TabIndex = 89
        Me.TextBox23.Visible = False
        '
        'CheckBox62
        '
        Me.CheckBox62.AutoSize = True
        Me.CheckBox62.Location = New System.Drawing.Point(123, 175)
        Me.CheckBox62.Name = "CheckBox62"
        Me.CheckBox62.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox62.TabIndex = 86
        Me.CheckBox62.UseVisualStyleBackColor = True
        Me.CheckBox62.Visible = False
        '
        'Label345
        '
        Me.Label345.AutoSize = True
        Me.Label345.Location = New System.Drawing.Point(17, 171)
        Me.Label345.Name = "Label345"
        Me.Label345.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label345.Size = New System.Drawing.Size(16, 16)
        Me.Label345.TabIndex = 84
        Me.Label345.Text = "0"
        Me.Label345.Visible = False
        '
        'CheckBox63
        '
        Me.CheckBox63.AutoSize = True
        Me.CheckBox63.Location = New System.Drawing.Point(123, 153)
        Me.CheckBox63.Name = "CheckBox63"
        Me.CheckBox63.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox63.TabIndex = 83
        Me.CheckBox63.UseVisualStyleBackColor = True
        Me.CheckBox63.Visible = False
        '
        'Label353
        '
        Me.Label353.AutoSize = True
        Me.Label353.Location = New System.Drawing.Point(17, 149)
        Me.Label353.Name = "Label353"
        Me.Label353.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label353.Size = New System.Drawing.Size(16, 16)
        Me.Label353.TabIndex = 81
        Me.Label353.Text = "0"
        Me.Label353.Visible = False
        '
        'Button30
        '
        Me.Button30.Location = New System.Drawing.Point(104, 188)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(75, 39)
        Me.Button30.TabIndex = 12
        Me.Button30.Text = "شروع"
        Me.Button30.UseVisualStyleBackColor = True
        '
        'Label291
        '
        Me.Label291.AutoSize = True
        Me.Label291.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label291.Location = New System.Drawing.Point(5, 117)
        Me.Label291.Name = "Label291"
        Me.Label291.Size = New System.Drawing.Size(16, 16)
        Me.Label291.TabIndex = 11
        Me.Label291.Text = "0"
        Me.Label291.Visible = False
        '
        'Label292
        '
        Me.Label292.AutoSize = True
        Me.Label292.BackColor = System.Drawing.Color.Transparent
        Me.Label292.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label292.Location = New System.Drawing.Point(123, 117)
        Me.Label292.Name = "Label292"
        Me.Label292.Size = New System.Drawing.Size(52, 16)
        Me.Label292.TabIndex = 10
        Me.Label292.Text = "کنسول"
        '
        'Label294
        '
        Me.Label294.AutoSize = True
        Me.Label294.BackColor = System.Drawing.Color.Transparent
        Me.Label294.Location = New System.Drawing.Point(5, 94)
        Me.Label294.Name = "Label294"
        Me.Label294.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label294.Size = New System.Drawing.Size(66, 16)
        Me.Label294.TabIndex = 8
        Me.Label294.Text = "00:00:00"
        '
        'Label296
        '
        Me.Label296.AutoSize = True
        Me.Label296.BackColor = System.Drawing.Color.Transparent
        Me.Label296.Location = New System.Drawing.Point(139, 92)
        Me.Label296.Name = "Label296"
        Me.Label296.Size = New System.Drawing.Size(35, 16)
        Me.Label296.TabIndex = 6
        Me.Label296.Text = "مدت"
        '
        'Label297
        '
        Me.Label297.AutoSize = True
        Me.Label297.BackColor = System.Drawing.Color.Transparent
        Me.Label297.Location = New System.Drawing.Point(127, 67)
        Me.Label297.Name = "Label297"
        Me.Label297.Size = New System.Drawing.Size(45, 16)
        Me.Label297.TabIndex = 4
        Me.Label297.Text = "شروع"
        '
        'Label298
        '
        Me.Label298.AutoSize = True
        Me.Label298.BackColor = System.Drawing.Color.Transparent
        Me.Label298.Location = New System.Drawing.Point(5, 71)
        Me.Label298.Name = "Label298"
        Me.Label298.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label298.Size = New System.Drawing.Size(66, 16)
        Me.Label298.TabIndex = 2
        Me.Label298.Text = "00:00:00"
        '
        'Label299
        '
        Me.Label299.AutoSize = True
        Me.Label299.BackColor = System.Drawing.Color.Transparent
        Me.Label299.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label299.ForeColor = System.Drawing.Color.Green
        Me.Label299.Location = New System.Drawing.Point(20, 47)
        Me.Label299.Name = "Label299"
        Me.Label299.Size = New System.Drawing.Size(20, 16)
        Me.Label299.TabIndex = 1
        Me.Label299.Text = "نام"
        '
        'Label300
        '
        Me.Label300.AutoSize = True
        Me.Label300.BackColor = System.Drawing.Color.Transparent
        Me.Label300.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label300.ForeColor = System.Drawing.Color.Blue
        Me.Label300.Location = New System.Drawing.Point(20, 32)
        Me.Label300.Name = "Label300"
        Me.Label300.Size = New System.Drawing.Size(52, 16)
        Me.Label300.TabIndex = 0
        Me.Label300.Text = "کد مشتری"
        '
        'PictureBox326
        '
        Me.PictureBox326.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox326.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox326.Image = Global.club6.My.Resources.Resources.GH__1_
        Me.PictureBox326.Location = New System.Drawing.Point(66, 199)
        Me.PictureBox326.Name = "PictureBox326"
        Me.PictureBox326.Size = New System.Drawing.Size(24, 26)
        Me.PictureBox326.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox326.TabIndex = 90
        Me.PictureBox326.TabStop = False
        '
        'PictureBox282
        '
        Me.PictureBox282.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox282.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox282.Image = CType(resources.GetObject("PictureBox282.Image"), System.Drawing.Image)
        Me.PictureBox282.Location = New System.Drawing.Point(6, 12)
        Me.PictureBox282.Name = "PictureBox282"
        Me.PictureBox282.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox282.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox282.TabIndex = 88
        Me.PictureBox282.TabStop = False
        '
        'PictureBox244
        '
        Me.PictureBox244.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox244.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox244.Image = CType(resources.GetObject("PictureBox244.Image"), System.Drawing.Image)
        Me.PictureBox244.Location = New System.Drawing.Point(10, 175)
        Me.PictureBox244.Name = "PictureBox244"
        Me.PictureBox244.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox244.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox244.TabIndex = 87
        Me.PictureBox244.TabStop = False
        '
        'PictureBox189
        '
        Me.PictureBox189.Image = CType(resources.GetObject("PictureBox189.Image"), System.Drawing.Image)
        Me.PictureBox189.Location = New System.Drawing.Point(93, 171)
        Me.PictureBox189.Name = "PictureBox189"
        Me.PictureBox189.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox189.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox189.TabIndex = 85
        Me.PictureBox189.TabStop = False
        Me.PictureBox189.Visible = False
        '
        'PictureBox190
        '
        Me.PictureBox190.Image = CType(resources.GetObject("PictureBox190.Image"), System.Drawing.Image)
        Me.PictureBox190.Location = New System.Drawing.Point(93, 149)
        Me.PictureBox190.Name = "PictureBox190"
        Me.PictureBox190.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox190.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox190.TabIndex = 82
        Me.PictureBox190.TabStop = False
        Me.PictureBox190.Visible = False
        '
        'PictureBox144
        '
        Me.PictureBox144.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox144.Image = CType(resources.GetObject("PictureBox144.Image"), System.Drawing.Image)
        Me.PictureBox144.Location = New System.Drawing.Point(107, 71)
        Me.PictureBox144.Name = "PictureBox144"
        Me.PictureBox144.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox144.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox144.TabIndex = 48
        Me.PictureBox144.TabStop = False
        '
        'PictureBox145
        '
        Me.PictureBox145.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox145.Image = CType(resources.GetObject("PictureBox145.Image"), System.Drawing.Image)
        Me.PictureBox145.Location = New System.Drawing.Point(142, 30)
        Me.PictureBox145.Name = "PictureBox145"
        Me.PictureBox145.Size = New System.Drawing.Size(18, 18)
        Me.PictureBox145.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox145.TabIndex = 47
        Me.PictureBox145.TabStop = False
        '
        'PictureBox30
        '
        Me.PictureBox30.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox30.Image = CType(resources.GetObject("PictureBox30.Image"), System.Drawing.Image)
        Me.PictureBox30.Location = New System.Drawing.Point(60, 118)
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox30.TabIndex = 17
        Me.PictureBox30.TabStop = False
        '
        'GroupBox31
        '
        Me.GroupBox31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox31.Controls.Add(Me.Label565)
        Me.GroupBox31.Controls.Add(Me.TextBox17)
        Me.GroupBox31.Controls.Add(Me.CheckBox60)
        Me.GroupBox31.Controls.Add(Me.Button31)
        Me.GroupBox31.Controls.Add(Me.Label301)
        Me.GroupBox31.Controls.Add(Me.Label335)
        Me.GroupBox31.Controls.Add(Me.Label302)
        Me.GroupBox31.Controls.Add(Me.CheckBox61)
        Me.GroupBox31.Controls.Add(Me.Label304)
        Me.GroupBox31.Controls.Add(Me.Label343)
        Me.GroupBox31.Controls.Add(Me.Label306)
        Me.GroupBox31.Controls.Add(Me.Label307)
        Me.GroupBox31.Controls.Add(Me.Label308)
        Me.GroupBox31.Controls.Add(Me.Label309)
        Me.GroupBox31.Controls.Add(Me.Label310)
        Me.GroupBox31.Controls.Add(Me.PictureBox325)
        Me.GroupBox31.Controls.Add(Me.PictureBox276)
        Me.GroupBox31.Controls.Add(Me.PictureBox238)
        Me.GroupBox31.Controls.Add(Me.PictureBox140)
        Me.GroupBox31.Controls.Add(Me.PictureBox143)
        Me.GroupBox31.Controls.Add(Me.PictureBox126)
        Me.GroupBox31.Controls.Add(Me.PictureBox127)
        Me.GroupBox31.Controls.Add(Me.PictureBox31)
        Me.GroupBox31.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox31.ForeColor = System.Drawing.Color.Black
        Me.GroupBox31.Location = New System.Drawing.Point(6, 2)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(183, 232)
        Me.GroupBox31.TabIndex = 42
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = "کنسول شماره 30"
        '
        'Label565
        '
        Me.Label565.AutoSize = True
        Me.Label565.BackColor = System.Drawing.Color.Transparent
        Me.Label565.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label565.Location = New System.Drawing.Point(8, 118)
        Me.Label565.Name = "Label565"
        Me.Label565.Size = New System.Drawing.Size(14, 16)
        Me.Label565.TabIndex = 115
        Me.Label565.Text = "-"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(32, -3)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(142, 23)
        Me.TextBox17.TabIndex = 113
        Me.TextBox17.Visible = False
        '
        'CheckBox60
        '
        Me.CheckBox60.AutoSize = True
        Me.CheckBox60.Location = New System.Drawing.Point(123, 173)
        Me.CheckBox60.Name = "CheckBox60"
        Me.CheckBox60.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox60.TabIndex = 110
        Me.CheckBox60.UseVisualStyleBackColor = True
        Me.CheckBox60.Visible = False
        '
        'Button31
        '
        Me.Button31.Location = New System.Drawing.Point(104, 188)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(75, 39)
        Me.Button31.TabIndex = 12
        Me.Button31.Text = "شروع"
        Me.Button31.UseVisualStyleBackColor = True
        '
        'Label301
        '
        Me.Label301.AutoSize = True
        Me.Label301.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label301.Location = New System.Drawing.Point(5, 117)
        Me.Label301.Name = "Label301"
        Me.Label301.Size = New System.Drawing.Size(16, 16)
        Me.Label301.TabIndex = 11
        Me.Label301.Text = "0"
        Me.Label301.Visible = False
        '
        'Label335
        '
        Me.Label335.AutoSize = True
        Me.Label335.Location = New System.Drawing.Point(17, 169)
        Me.Label335.Name = "Label335"
        Me.Label335.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label335.Size = New System.Drawing.Size(16, 16)
        Me.Label335.TabIndex = 108
        Me.Label335.Text = "0"
        Me.Label335.Visible = False
        '
        'Label302
        '
        Me.Label302.AutoSize = True
        Me.Label302.BackColor = System.Drawing.Color.Transparent
        Me.Label302.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label302.Location = New System.Drawing.Point(123, 117)
        Me.Label302.Name = "Label302"
        Me.Label302.Size = New System.Drawing.Size(52, 16)
        Me.Label302.TabIndex = 10
        Me.Label302.Text = "کنسول"
        '
        'CheckBox61
        '
        Me.CheckBox61.AutoSize = True
        Me.CheckBox61.Location = New System.Drawing.Point(123, 151)
        Me.CheckBox61.Name = "CheckBox61"
        Me.CheckBox61.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox61.TabIndex = 107
        Me.CheckBox61.UseVisualStyleBackColor = True
        Me.CheckBox61.Visible = False
        '
        'Label304
        '
        Me.Label304.AutoSize = True
        Me.Label304.BackColor = System.Drawing.Color.Transparent
        Me.Label304.Location = New System.Drawing.Point(5, 94)
        Me.Label304.Name = "Label304"
        Me.Label304.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label304.Size = New System.Drawing.Size(66, 16)
        Me.Label304.TabIndex = 8
        Me.Label304.Text = "00:00:00"
        '
        'Label343
        '
        Me.Label343.AutoSize = True
        Me.Label343.Location = New System.Drawing.Point(17, 147)
        Me.Label343.Name = "Label343"
        Me.Label343.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label343.Size = New System.Drawing.Size(16, 16)
        Me.Label343.TabIndex = 105
        Me.Label343.Text = "0"
        Me.Label343.Visible = False
        '
        'Label306
        '
        Me.Label306.AutoSize = True
        Me.Label306.BackColor = System.Drawing.Color.Transparent
        Me.Label306.Location = New System.Drawing.Point(139, 92)
        Me.Label306.Name = "Label306"
        Me.Label306.Size = New System.Drawing.Size(35, 16)
        Me.Label306.TabIndex = 6
        Me.Label306.Text = "مدت"
        '
        'Label307
        '
        Me.Label307.AutoSize = True
        Me.Label307.BackColor = System.Drawing.Color.Transparent
        Me.Label307.Location = New System.Drawing.Point(127, 67)
        Me.Label307.Name = "Label307"
        Me.Label307.Size = New System.Drawing.Size(45, 16)
        Me.Label307.TabIndex = 4
        Me.Label307.Text = "شروع"
        '
        'Label308
        '
        Me.Label308.AutoSize = True
        Me.Label308.BackColor = System.Drawing.Color.Transparent
        Me.Label308.Location = New System.Drawing.Point(5, 71)
        Me.Label308.Name = "Label308"
        Me.Label308.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label308.Size = New System.Drawing.Size(66, 16)
        Me.Label308.TabIndex = 2
        Me.Label308.Text = "00:00:00"
        '
        'Label309
        '
        Me.Label309.AutoSize = True
        Me.Label309.BackColor = System.Drawing.Color.Transparent
        Me.Label309.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label309.ForeColor = System.Drawing.Color.Green
        Me.Label309.Location = New System.Drawing.Point(20, 47)
        Me.Label309.Name = "Label309"
        Me.Label309.Size = New System.Drawing.Size(20, 16)
        Me.Label309.TabIndex = 1
        Me.Label309.Text = "نام"
        '
        'Label310
        '
        Me.Label310.AutoSize = True
        Me.Label310.BackColor = System.Drawing.Color.Transparent
        Me.Label310.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label310.ForeColor = System.Drawing.Color.Blue
        Me.Label310.Location = New System.Drawing.Point(21, 30)
        Me.Label310.Name = "Label310"
        Me.Label310.Size = New System.Drawing.Size(52, 16)
        Me.Label310.TabIndex = 0
        Me.Label310.Text = "کد مشتری"
        '
        'PictureBox325
        '
        Me.PictureBox325.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox325.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox325.Image = Global.club6.My.Resources.Resources.GH__1_
        Me.PictureBox325.Location = New System.Drawing.Point(66, 201)
        Me.PictureBox325.Name = "PictureBox325"
        Me.PictureBox325.Size = New System.Drawing.Size(24, 26)
        Me.PictureBox325.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox325.TabIndex = 114
        Me.PictureBox325.TabStop = False
        '
        'PictureBox276
        '
        Me.PictureBox276.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox276.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox276.Image = CType(resources.GetObject("PictureBox276.Image"), System.Drawing.Image)
        Me.PictureBox276.Location = New System.Drawing.Point(6, 12)
        Me.PictureBox276.Name = "PictureBox276"
        Me.PictureBox276.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox276.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox276.TabIndex = 112
        Me.PictureBox276.TabStop = False
        '
        'PictureBox238
        '
        Me.PictureBox238.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox238.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox238.Image = CType(resources.GetObject("PictureBox238.Image"), System.Drawing.Image)
        Me.PictureBox238.Location = New System.Drawing.Point(10, 175)
        Me.PictureBox238.Name = "PictureBox238"
        Me.PictureBox238.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox238.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox238.TabIndex = 111
        Me.PictureBox238.TabStop = False
        '
        'PictureBox140
        '
        Me.PictureBox140.Image = CType(resources.GetObject("PictureBox140.Image"), System.Drawing.Image)
        Me.PictureBox140.Location = New System.Drawing.Point(93, 169)
        Me.PictureBox140.Name = "PictureBox140"
        Me.PictureBox140.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox140.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox140.TabIndex = 109
        Me.PictureBox140.TabStop = False
        Me.PictureBox140.Visible = False
        '
        'PictureBox143
        '
        Me.PictureBox143.Image = CType(resources.GetObject("PictureBox143.Image"), System.Drawing.Image)
        Me.PictureBox143.Location = New System.Drawing.Point(93, 147)
        Me.PictureBox143.Name = "PictureBox143"
        Me.PictureBox143.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox143.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox143.TabIndex = 106
        Me.PictureBox143.TabStop = False
        Me.PictureBox143.Visible = False
        '
        'PictureBox126
        '
        Me.PictureBox126.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox126.Image = CType(resources.GetObject("PictureBox126.Image"), System.Drawing.Image)
        Me.PictureBox126.Location = New System.Drawing.Point(107, 71)
        Me.PictureBox126.Name = "PictureBox126"
        Me.PictureBox126.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox126.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox126.TabIndex = 48
        Me.PictureBox126.TabStop = False
        '
        'PictureBox127
        '
        Me.PictureBox127.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox127.Image = CType(resources.GetObject("PictureBox127.Image"), System.Drawing.Image)
        Me.PictureBox127.Location = New System.Drawing.Point(142, 30)
        Me.PictureBox127.Name = "PictureBox127"
        Me.PictureBox127.Size = New System.Drawing.Size(18, 18)
        Me.PictureBox127.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox127.TabIndex = 47
        Me.PictureBox127.TabStop = False
        '
        'PictureBox31
        '
        Me.PictureBox31.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox31.Image = CType(resources.GetObject("PictureBox31.Image"), System.Drawing.Image)
        Me.PictureBox31.Location = New System.Drawing.Point(60, 118)
        Me.PictureBox31.Name = "PictureBox31"
        Me.PictureBox31.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox31.TabIndex = 16
        Me.PictureBox31.TabStop = False
        '
        'GroupBox32
        '
        Me.GroupBox32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox32.Controls.Add(Me.Label564)
        Me.GroupBox32.Controls.Add(Me.TextBox16)
        Me.GroupBox32.Controls.Add(Me.CheckBox58)
        Me.GroupBox32.Controls.Add(Me.Button32)
        Me.GroupBox32.Controls.Add(Me.Label311)
        Me.GroupBox32.Controls.Add(Me.Label325)
        Me.GroupBox32.Controls.Add(Me.Label312)
        Me.GroupBox32.Controls.Add(Me.CheckBox59)
        Me.GroupBox32.Controls.Add(Me.Label314)
        Me.GroupBox32.Controls.Add(Me.Label333)
        Me.GroupBox32.Controls.Add(Me.Label315)
        Me.GroupBox32.Controls.Add(Me.Label316)
        Me.GroupBox32.Controls.Add(Me.Label317)
        Me.GroupBox32.Controls.Add(Me.Label318)
        Me.GroupBox32.Controls.Add(Me.Label319)
        Me.GroupBox32.Controls.Add(Me.Label320)
        Me.GroupBox32.Controls.Add(Me.PictureBox324)
        Me.GroupBox32.Controls.Add(Me.PictureBox275)
        Me.GroupBox32.Controls.Add(Me.PictureBox237)
        Me.GroupBox32.Controls.Add(Me.PictureBox134)
        Me.GroupBox32.Controls.Add(Me.PictureBox137)
        Me.GroupBox32.Controls.Add(Me.PictureBox123)
        Me.GroupBox32.Controls.Add(Me.PictureBox124)
        Me.GroupBox32.Controls.Add(Me.PictureBox32)
        Me.GroupBox32.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox32.ForeColor = System.Drawing.Color.Black
        Me.GroupBox32.Location = New System.Drawing.Point(195, 2)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.Size = New System.Drawing.Size(183, 232)
        Me.GroupBox32.TabIndex = 41
        Me.GroupBox32.TabStop = False
        Me.GroupBox32.Text = "کنسول شماره 29  "
        '
        'Label564
        '
        Me.Label564.AutoSize = True
        Me.Label564.BackColor = System.Drawing.Color.Transparent
        Me.Label564.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label564.Location = New System.Drawing.Point(8, 118)
        Me.Label564.Name = "Label564"
        Me.Label564.Size = New System.Drawing.Size(14, 16)
        Me.Label564.TabIndex = 109
        Me.Label564.Text = "-"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(30, -3)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(142, 23)
        Me.TextBox16.TabIndex = 107
        Me.TextBox16.Visible = False
        '
        'CheckBox58
        '
        Me.CheckBox58.AutoSize = True
        Me.CheckBox58.Location = New System.Drawing.Point(123, 171)
        Me.CheckBox58.Name = "CheckBox58"
        Me.CheckBox58.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox58.TabIndex = 104
        Me.CheckBox58.UseVisualStyleBackColor = True
        Me.CheckBox58.Visible = False
        '
        'Button32
        '
        Me.Button32.Location = New System.Drawing.Point(104, 188)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(75, 39)
        Me.Button32.TabIndex = 12
        Me.Button32.Text = "شروع"
        Me.Button32.UseVisualStyleBackColor = True
        '
        'Label311
        '
        Me.Label311.AutoSize = True
        Me.Label311.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label311.Location = New System.Drawing.Point(5, 117)
        Me.Label311.Name = "Label311"
        Me.Label311.Size = New System.Drawing.Size(16, 16)
        Me.Label311.TabIndex = 11
        Me.Label311.Text = "0"
        Me.Label311.Visible = False
        '
        'Label325
        '
        Me.Label325.AutoSize = True
        Me.Label325.Location = New System.Drawing.Point(17, 167)
        Me.Label325.Name = "Label325"
        Me.Label325.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label325.Size = New System.Drawing.Size(16, 16)
        Me.Label325.TabIndex = 102
        Me.Label325.Text = "0"
        Me.Label325.Visible = False
        '
        'Label312
        '
        Me.Label312.AutoSize = True
        Me.Label312.BackColor = System.Drawing.Color.Transparent
        Me.Label312.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label312.Location = New System.Drawing.Point(123, 117)
        Me.Label312.Name = "Label312"
        Me.Label312.Size = New System.Drawing.Size(52, 16)
        Me.Label312.TabIndex = 10
        Me.Label312.Text = "کنسول"
        '
        'CheckBox59
        '
        Me.CheckBox59.AutoSize = True
        Me.CheckBox59.Location = New System.Drawing.Point(123, 149)
        Me.CheckBox59.Name = "CheckBox59"
        Me.CheckBox59.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox59.TabIndex = 101
        Me.CheckBox59.UseVisualStyleBackColor = True
        Me.CheckBox59.Visible = False
        '
        'Label314
        '
        Me.Label314.AutoSize = True
        Me.Label314.BackColor = System.Drawing.Color.Transparent
        Me.Label314.Location = New System.Drawing.Point(5, 94)
        Me.Label314.Name = "Label314"
        Me.Label314.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label314.Size = New System.Drawing.Size(66, 16)
        Me.Label314.TabIndex = 8
        Me.Label314.Text = "00:00:00"
        '
        'Label333
        '
        Me.Label333.AutoSize = True
        Me.Label333.Location = New System.Drawing.Point(17, 145)
        Me.Label333.Name = "Label333"
        Me.Label333.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label333.Size = New System.Drawing.Size(16, 16)
        Me.Label333.TabIndex = 99
        Me.Label333.Text = "0"
        Me.Label333.Visible = False
        '
        'Label315
        '
        Me.Label315.AutoSize = True
        Me.Label315.Location = New System.Drawing.Point(494, 102)
        Me.Label315.Name = "Label315"
        Me.Label315.Size = New System.Drawing.Size(35, 16)
        Me.Label315.TabIndex = 7
        Me.Label315.Text = "مبلغ"
        '
        'Label316
        '
        Me.Label316.AutoSize = True
        Me.Label316.BackColor = System.Drawing.Color.Transparent
        Me.Label316.Location = New System.Drawing.Point(139, 92)
        Me.Label316.Name = "Label316"
        Me.Label316.Size = New System.Drawing.Size(35, 16)
        Me.Label316.TabIndex = 6
        Me.Label316.Text = "مدت"
        '
        'Label317
        '
        Me.Label317.AutoSize = True
        Me.Label317.BackColor = System.Drawing.Color.Transparent
        Me.Label317.Location = New System.Drawing.Point(127, 67)
        Me.Label317.Name = "Label317"
        Me.Label317.Size = New System.Drawing.Size(45, 16)
        Me.Label317.TabIndex = 4
        Me.Label317.Text = "شروع"
        '
        'Label318
        '
        Me.Label318.AutoSize = True
        Me.Label318.BackColor = System.Drawing.Color.Transparent
        Me.Label318.Location = New System.Drawing.Point(5, 71)
        Me.Label318.Name = "Label318"
        Me.Label318.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label318.Size = New System.Drawing.Size(66, 16)
        Me.Label318.TabIndex = 2
        Me.Label318.Text = "00:00:00"
        '
        'Label319
        '
        Me.Label319.AutoSize = True
        Me.Label319.BackColor = System.Drawing.Color.Transparent
        Me.Label319.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label319.ForeColor = System.Drawing.Color.Green
        Me.Label319.Location = New System.Drawing.Point(20, 47)
        Me.Label319.Name = "Label319"
        Me.Label319.Size = New System.Drawing.Size(20, 16)
        Me.Label319.TabIndex = 1
        Me.Label319.Text = "نام"
        '
        'Label320
        '
        Me.Label320.AutoSize = True
        Me.Label320.BackColor = System.Drawing.Color.Transparent
        Me.Label320.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label320.ForeColor = System.Drawing.Color.Blue
        Me.Label320.Location = New System.Drawing.Point(21, 30)
        Me.Label320.Name = "Label320"
        Me.Label320.Size = New System.Drawing.Size(52, 16)
        Me.Label320.TabIndex = 0
        Me.Label320.Text = "کد مشتری"
        '
        'PictureBox324
        '
        Me.PictureBox324.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox324.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox324.Image = Global.club6.My.Resources.Resources.GH__1_
        Me.PictureBox324.Location = New System.Drawing.Point(66, 201)
        Me.PictureBox324.Name = "PictureBox324"
        Me.PictureBox324.Size = New System.Drawing.Size(24, 26)
        Me.PictureBox324.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox324.TabIndex = 108
        Me.PictureBox324.TabStop = False
        '
        'PictureBox275
        '
        Me.PictureBox275.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox275.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox275.Image = CType(resources.GetObject("PictureBox275.Image"), System.Drawing.Image)
        Me.PictureBox275.Location = New System.Drawing.Point(6, 12)
        Me.PictureBox275.Name = "PictureBox275"
        Me.PictureBox275.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox275.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox275.TabIndex = 106
        Me.PictureBox275.TabStop = False
        '
        'PictureBox237
        '
        Me.PictureBox237.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox237.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox237.Image = CType(resources.GetObject("PictureBox237.Image"), System.Drawing.Image)
        Me.PictureBox237.Location = New System.Drawing.Point(10, 175)
        Me.PictureBox237.Name = "PictureBox237"
        Me.PictureBox237.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox237.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox237.TabIndex = 105
        Me.PictureBox237.TabStop = False
        '
        'PictureBox134
        '
        Me.PictureBox134.Image = CType(resources.GetObject("PictureBox134.Image"), System.Drawing.Image)
        Me.PictureBox134.Location = New System.Drawing.Point(93, 167)
        Me.PictureBox134.Name = "PictureBox134"
        Me.PictureBox134.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox134.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox134.TabIndex = 103
        Me.PictureBox134.TabStop = False
        Me.PictureBox134.Visible = False
        '
        'PictureBox137
        '
        Me.PictureBox137.Image = CType(resources.GetObject("PictureBox137.Image"), System.Drawing.Image)
        Me.PictureBox137.Location = New System.Drawing.Point(93, 145)
        Me.PictureBox137.Name = "PictureBox137"
        Me.PictureBox137.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox137.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox137.TabIndex = 100
        Me.PictureBox137.TabStop = False
        Me.PictureBox137.Visible = False
        '
        'PictureBox123
        '
        Me.PictureBox123.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox123.Image = CType(resources.GetObject("PictureBox123.Image"), System.Drawing.Image)
        Me.PictureBox123.Location = New System.Drawing.Point(107, 71)
        Me.PictureBox123.Name = "PictureBox123"
        Me.PictureBox123.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox123.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox123.TabIndex = 48
        Me.PictureBox123.TabStop = False
        '
        'PictureBox124
        '
        Me.PictureBox124.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox124.Image = CType(resources.GetObject("PictureBox124.Image"), System.Drawing.Image)
        Me.PictureBox124.Location = New System.Drawing.Point(142, 30)
        Me.PictureBox124.Name = "PictureBox124"
        Me.PictureBox124.Size = New System.Drawing.Size(18, 18)
        Me.PictureBox124.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox124.TabIndex = 47
        Me.PictureBox124.TabStop = False
        '
        'PictureBox32
        '
        Me.PictureBox32.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox32.Image = CType(resources.GetObject("PictureBox32.Image"), System.Drawing.Image)
        Me.PictureBox32.Location = New System.Drawing.Point(60, 118)
        Me.PictureBox32.Name = "PictureBox32"
        Me.PictureBox32.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox32.TabIndex = 15
        Me.PictureBox32.TabStop = False
        '
        'GroupBox33
        '
        Me.GroupBox33.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox33.Controls.Add(Me.Label563)
        Me.GroupBox33.Controls.Add(Me.TextBox15)
        Me.GroupBox33.Controls.Add(Me.CheckBox56)
        Me.GroupBox33.Controls.Add(Me.Button33)
        Me.GroupBox33.Controls.Add(Me.Label321)
        Me.GroupBox33.Controls.Add(Me.Label313)
        Me.GroupBox33.Controls.Add(Me.Label322)
        Me.GroupBox33.Controls.Add(Me.CheckBox57)
        Me.GroupBox33.Controls.Add(Me.Label324)
        Me.GroupBox33.Controls.Add(Me.Label323)
        Me.GroupBox33.Controls.Add(Me.Label326)
        Me.GroupBox33.Controls.Add(Me.Label327)
        Me.GroupBox33.Controls.Add(Me.Label328)
        Me.GroupBox33.Controls.Add(Me.Label329)
        Me.GroupBox33.Controls.Add(Me.Label330)
        Me.GroupBox33.Controls.Add(Me.PictureBox323)
        Me.GroupBox33.Controls.Add(Me.PictureBox274)
        Me.GroupBox33.Controls.Add(Me.PictureBox236)
        Me.GroupBox33.Controls.Add(Me.PictureBox128)
        Me.GroupBox33.Controls.Add(Me.PictureBox131)
        Me.GroupBox33.Controls.Add(Me.PictureBox120)
        Me.GroupBox33.Controls.Add(Me.PictureBox121)
        Me.GroupBox33.Controls.Add(Me.PictureBox33)
        Me.GroupBox33.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox33.ForeColor = System.Drawing.Color.Black
        Me.GroupBox33.Location = New System.Drawing.Point(384, 2)
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.Size = New System.Drawing.Size(183, 232)
        Me.GroupBox33.TabIndex = 40
        Me.GroupBox33.TabStop = False
        Me.GroupBox33.Text = "کنسول شماره 28 "
        '
        'Label563
        '
        Me.Label563.AutoSize = True
        Me.Label563.BackColor = System.Drawing.Color.Transparent
        Me.Label563.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label563.Location = New System.Drawing.Point(8, 118)
        Me.Label563.Name = "Label563"
        Me.Label563.Size = New System.Drawing.Size(14, 16)
        Me.Label563.TabIndex = 103
        Me.Label563.Text = "-"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(29, -5)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(142, 23)
        Me.TextBox15.TabIndex = 101
        Me.TextBox15.Visible = False
        '
        'CheckBox56
        '
        Me.CheckBox56.AutoSize = True
        Me.CheckBox56.Location = New System.Drawing.Point(124, 171)
        Me.CheckBox56.Name = "CheckBox56"
        Me.CheckBox56.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox56.TabIndex = 98
        Me.CheckBox56.UseVisualStyleBackColor = True
        Me.CheckBox56.Visible = False
        '
        'Button33
        '
        Me.Button33.Location = New System.Drawing.Point(104, 188)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(75, 39)
        Me.Button33.TabIndex = 12
        Me.Button33.Text = "شروع"
        Me.Button33.UseVisualStyleBackColor = True
        '
        'Label321
        '
        Me.Label321.AutoSize = True
        Me.Label321.BackColor = System.Drawing.Color.Transparent
        Me.Label321.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label321.Location = New System.Drawing.Point(5, 117)
        Me.Label321.Name = "Label321"
        Me.Label321.Size = New System.Drawing.Size(16, 16)
        Me.Label321.TabIndex = 11
        Me.Label321.Text = "0"
        Me.Label321.Visible = False
        '
        'Label313
        '
        Me.Label313.AutoSize = True
        Me.Label313.Location = New System.Drawing.Point(18, 167)
        Me.Label313.Name = "Label313"
        Me.Label313.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label313.Size = New System.Drawing.Size(16, 16)
        Me.Label313.TabIndex = 96
        Me.Label313.Text = "0"
        Me.Label313.Visible = False
        '
        'Label322
        '
        Me.Label322.AutoSize = True
        Me.Label322.BackColor = System.Drawing.Color.Transparent
        Me.Label322.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label322.Location = New System.Drawing.Point(123, 117)
        Me.Label322.Name = "Label322"
        Me.Label322.Size = New System.Drawing.Size(52, 16)
    End Sub
End Class
