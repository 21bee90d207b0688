Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.GroupBox17.Controls.Add(Me.PictureBox83)
        Me.GroupBox17.Controls.Add(Me.PictureBox78)
        Me.GroupBox17.Controls.Add(Me.PictureBox79)
        Me.GroupBox17.Controls.Add(Me.PictureBox14)
        Me.GroupBox17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox17.ForeColor = System.Drawing.Color.Black
        Me.GroupBox17.Location = New System.Drawing.Point(760, 2)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(183, 232)
        Me.GroupBox17.TabIndex = 38
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "کنسول شماره 14"
        'Label549
        Me.Label549.AutoSize = True
        Me.Label549.BackColor = System.Drawing.Color.Transparent
        Me.Label549.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label549.Location = New System.Drawing.Point(8, 117)
        Me.Label549.Name = "Label549"
        Me.Label549.Size = New System.Drawing.Size(14, 16)
        Me.Label549.TabIndex = 89
        Me.Label549.Text = "-"
        'CheckBox28
        Me.CheckBox28.AutoSize = True
        Me.CheckBox28.Location = New System.Drawing.Point(124, 171)
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox28.TabIndex = 86
        Me.CheckBox28.UseVisualStyleBackColor = True
        Me.CheckBox28.Visible = False
        'Button17
        Me.Button17.Location = New System.Drawing.Point(104, 186)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(75, 39)
        Me.Button17.TabIndex = 12
        Me.Button17.Text = "شروع"
        Me.Button17.UseVisualStyleBackColor = True
        'Label193
        Me.Label193.AutoSize = True
        Me.Label193.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label193.Location = New System.Drawing.Point(5, 117)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(16, 16)
        Me.Label193.TabIndex = 11
        Me.Label193.Text = "0"
        Me.Label193.Visible = False
        'Label171
        Me.Label171.AutoSize = True
        Me.Label171.Location = New System.Drawing.Point(18, 167)
        Me.Label171.Name = "Label171"
        Me.Label171.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label171.Size = New System.Drawing.Size(16, 16)
        Me.Label171.TabIndex = 84
        Me.Label171.Text = "0"
        Me.Label171.Visible = False
        'Label194
        Me.Label194.AutoSize = True
        Me.Label194.BackColor = System.Drawing.Color.Transparent
        Me.Label194.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label194.Location = New System.Drawing.Point(122, 117)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(52, 16)
        Me.Label194.TabIndex = 10
        Me.Label194.Text = "کنسول"
        'CheckBox29
        Me.CheckBox29.AutoSize = True
        Me.CheckBox29.Location = New System.Drawing.Point(124, 149)
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox29.TabIndex = 83
        Me.CheckBox29.UseVisualStyleBackColor = True
        Me.CheckBox29.Visible = False
        'Label196
        Me.Label196.AutoSize = True
        Me.Label196.BackColor = System.Drawing.Color.Transparent
        Me.Label196.Location = New System.Drawing.Point(5, 94)
        Me.Label196.Name = "Label196"
        Me.Label196.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label196.Size = New System.Drawing.Size(66, 16)
        Me.Label196.TabIndex = 8
        Me.Label196.Text = "00:00:00"
        'Label173
        Me.Label173.AutoSize = True
        Me.Label173.Location = New System.Drawing.Point(18, 145)
        Me.Label173.Name = "Label173"
        Me.Label173.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label173.Size = New System.Drawing.Size(16, 16)
        Me.Label173.TabIndex = 81
        Me.Label173.Text = "0"
        Me.Label173.Visible = False
        'Label198
        Me.Label198.AutoSize = True
        Me.Label198.BackColor = System.Drawing.Color.Transparent
        Me.Label198.Location = New System.Drawing.Point(139, 92)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(35, 16)
        Me.Label198.TabIndex = 6
        Me.Label198.Text = "مدت"
        'Label200
        Me.Label200.AutoSize = True
        Me.Label200.BackColor = System.Drawing.Color.Transparent
        Me.Label200.Location = New System.Drawing.Point(127, 66)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(45, 16)
        Me.Label200.TabIndex = 4
        Me.Label200.Text = "شروع"
        'Label202
        Me.Label202.AutoSize = True
        Me.Label202.BackColor = System.Drawing.Color.Transparent
        Me.Label202.Location = New System.Drawing.Point(5, 71)
        Me.Label202.Name = "Label202"
        Me.Label202.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label202.Size = New System.Drawing.Size(66, 16)
        Me.Label202.TabIndex = 2
        Me.Label202.Text = "00:00:00"
        'Label203
        Me.Label203.AutoSize = True
        Me.Label203.BackColor = System.Drawing.Color.Transparent
        Me.Label203.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label203.ForeColor = System.Drawing.Color.Green
        Me.Label203.Location = New System.Drawing.Point(13, 47)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(20, 16)
        Me.Label203.TabIndex = 1
        Me.Label203.Text = "نام"
        'Label204
        Me.Label204.AutoSize = True
        Me.Label204.BackColor = System.Drawing.Color.Transparent
        Me.Label204.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label204.ForeColor = System.Drawing.Color.Blue
        Me.Label204.Location = New System.Drawing.Point(17, 31)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(52, 16)
        Me.Label204.TabIndex = 0
        Me.Label204.Text = "کد مشتری"
        'PictureBox309
        Me.PictureBox309.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox309.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox309.Image = My.Resources.Resources.GH__1_
        Me.PictureBox309.Location = New System.Drawing.Point(66, 199)
        Me.PictureBox309.Name = "PictureBox309"
        Me.PictureBox309.Size = New System.Drawing.Size(24, 26)
        Me.PictureBox309.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox309.TabIndex = 88
        Me.PictureBox309.TabStop = False
        'PictureBox260
        Me.PictureBox260.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox260.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox260.Image = CType(resources.GetObject("PictureBox260.Image"), System.Drawing.Image)
        Me.PictureBox260.Location = New System.Drawing.Point(6, 12)
        Me.PictureBox260.Name = "PictureBox260"
        Me.PictureBox260.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox260.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox260.TabIndex = 87
        Me.PictureBox260.TabStop = False
        'PictureBox223
        Me.PictureBox223.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox223.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox223.Image = CType(resources.GetObject("PictureBox223.Image"), System.Drawing.Image)
        Me.PictureBox223.Location = New System.Drawing.Point(10, 175)
        Me.PictureBox223.Name = "PictureBox223"
        Me.PictureBox223.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox223.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox223.TabIndex = 83
        Me.PictureBox223.TabStop = False
        'PictureBox80
        Me.PictureBox80.Image = CType(resources.GetObject("PictureBox80.Image"), System.Drawing.Image)
        Me.PictureBox80.Location = New System.Drawing.Point(94, 167)
        Me.PictureBox80.Name = "PictureBox80"
        Me.PictureBox80.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox80.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox80.TabIndex = 85
        Me.PictureBox80.TabStop = False
        Me.PictureBox80.Visible = False
        'PictureBox83
        Me.PictureBox83.Image = CType(resources.GetObject("PictureBox83.Image"), System.Drawing.Image)
        Me.PictureBox83.Location = New System.Drawing.Point(94, 145)
        Me.PictureBox83.Name = "PictureBox83"
        Me.PictureBox83.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox83.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox83.TabIndex = 82
        Me.PictureBox83.TabStop = False
        Me.PictureBox83.Visible = False
        'PictureBox78
        Me.PictureBox78.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox78.Image = CType(resources.GetObject("PictureBox78.Image"), System.Drawing.Image)
        Me.PictureBox78.Location = New System.Drawing.Point(107, 71)
        Me.PictureBox78.Name = "PictureBox78"
        Me.PictureBox78.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox78.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox78.TabIndex = 48
        Me.PictureBox78.TabStop = False
        'PictureBox79
        Me.PictureBox79.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox79.Image = CType(resources.GetObject("PictureBox79.Image"), System.Drawing.Image)
        Me.PictureBox79.Location = New System.Drawing.Point(142, 30)
        Me.PictureBox79.Name = "PictureBox79"
        Me.PictureBox79.Size = New System.Drawing.Size(18, 18)
        Me.PictureBox79.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox79.TabIndex = 47
        Me.PictureBox79.TabStop = False
        'PictureBox14
        Me.PictureBox14.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox14.Image = CType(resources.GetObject("PictureBox14.Image"), System.Drawing.Image)
        Me.PictureBox14.Location = New System.Drawing.Point(60, 120)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox14.TabIndex = 24
        Me.PictureBox14.TabStop = False
        'GroupBox23
        Me.GroupBox23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox23.Controls.Add(Me.Label555)
        Me.GroupBox23.Controls.Add(Me.CheckBox40)
        Me.GroupBox23.Controls.Add(Me.Button23)
        Me.GroupBox23.Controls.Add(Me.Label265)
        Me.GroupBox23.Controls.Add(Me.Label231)
        Me.GroupBox23.Controls.Add(Me.Label266)
        Me.GroupBox23.Controls.Add(Me.CheckBox41)
        Me.GroupBox23.Controls.Add(Me.Label268)
        Me.GroupBox23.Controls.Add(Me.Label233)
        Me.GroupBox23.Controls.Add(Me.Label270)
        Me.GroupBox23.Controls.Add(Me.Label272)
        Me.GroupBox23.Controls.Add(Me.Label274)
        Me.GroupBox23.Controls.Add(Me.Label275)
        Me.GroupBox23.Controls.Add(Me.Label276)
        Me.GroupBox23.Controls.Add(Me.PictureBox315)
        Me.GroupBox23.Controls.Add(Me.PictureBox266)
        Me.GroupBox23.Controls.Add(Me.PictureBox231)
        Me.GroupBox23.Controls.Add(Me.PictureBox179)
        Me.GroupBox23.Controls.Add(Me.PictureBox180)
        Me.GroupBox23.Controls.Add(Me.PictureBox105)
        Me.GroupBox23.Controls.Add(Me.PictureBox106)
        Me.GroupBox23.Controls.Add(Me.PictureBox20)
        Me.GroupBox23.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox23.ForeColor = System.Drawing.Color.Black
        Me.GroupBox23.Location = New System.Drawing.Point(757, 274)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(183, 232)
        Me.GroupBox23.TabIndex = 44
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "کنسول شماره 20"
        'Label555
        Me.Label555.AutoSize = True
        Me.Label555.BackColor = System.Drawing.Color.Transparent
        Me.Label555.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label555.Location = New System.Drawing.Point(8, 117)
        Me.Label555.Name = "Label555"
        Me.Label555.Size = New System.Drawing.Size(14, 16)
        Me.Label555.TabIndex = 89
        Me.Label555.Text = "-"
        'CheckBox40
        Me.CheckBox40.AutoSize = True
        Me.CheckBox40.Location = New System.Drawing.Point(124, 171)
        Me.CheckBox40.Name = "CheckBox40"
        Me.CheckBox40.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox40.TabIndex = 86
        Me.CheckBox40.UseVisualStyleBackColor = True
        Me.CheckBox40.Visible = False
        'Button23
        Me.Button23.Location = New System.Drawing.Point(104, 186)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(75, 39)
        Me.Button23.TabIndex = 12
        Me.Button23.Text = "شروع"
        Me.Button23.UseVisualStyleBackColor = True
        'Label265
        Me.Label265.AutoSize = True
        Me.Label265.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label265.Location = New System.Drawing.Point(5, 117)
        Me.Label265.Name = "Label265"
        Me.Label265.Size = New System.Drawing.Size(16, 16)
        Me.Label265.TabIndex = 11
        Me.Label265.Text = "0"
        Me.Label265.Visible = False
        'Label231
        Me.Label231.AutoSize = True
        Me.Label231.Location = New System.Drawing.Point(18, 167)
        Me.Label231.Name = "Label231"
        Me.Label231.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label231.Size = New System.Drawing.Size(16, 16)
        Me.Label231.TabIndex = 84
        Me.Label231.Text = "0"
        Me.Label231.Visible = False
        'Label266
        Me.Label266.AutoSize = True
        Me.Label266.BackColor = System.Drawing.Color.Transparent
        Me.Label266.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label266.Location = New System.Drawing.Point(122, 117)
        Me.Label266.Name = "Label266"
        Me.Label266.Size = New System.Drawing.Size(52, 16)
        Me.Label266.TabIndex = 10
        Me.Label266.Text = "کنسول"
        'CheckBox41
        Me.CheckBox41.AutoSize = True
        Me.CheckBox41.Location = New System.Drawing.Point(124, 149)
        Me.CheckBox41.Name = "CheckBox41"
        Me.CheckBox41.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox41.TabIndex = 83
        Me.CheckBox41.UseVisualStyleBackColor = True
        Me.CheckBox41.Visible = False
        'Label268
        Me.Label268.AutoSize = True
        Me.Label268.BackColor = System.Drawing.Color.Transparent
        Me.Label268.Location = New System.Drawing.Point(5, 94)
        Me.Label268.Name = "Label268"
        Me.Label268.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label268.Size = New System.Drawing.Size(66, 16)
        Me.Label268.TabIndex = 8
        Me.Label268.Text = "00:00:00"
        'Label233
        Me.Label233.AutoSize = True
        Me.Label233.Location = New System.Drawing.Point(18, 145)
        Me.Label233.Name = "Label233"
        Me.Label233.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label233.Size = New System.Drawing.Size(16, 16)
        Me.Label233.TabIndex = 81
        Me.Label233.Text = "0"
        Me.Label233.Visible = False
        'Label270
        Me.Label270.AutoSize = True
        Me.Label270.BackColor = System.Drawing.Color.Transparent
        Me.Label270.Location = New System.Drawing.Point(139, 92)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(35, 16)
        Me.Label270.TabIndex = 6
        Me.Label270.Text = "مدت"
        'Label272
        Me.Label272.AutoSize = True
        Me.Label272.BackColor = System.Drawing.Color.Transparent
        Me.Label272.Location = New System.Drawing.Point(127, 66)
        Me.Label272.Name = "Label272"
        Me.Label272.Size = New System.Drawing.Size(45, 16)
        Me.Label272.TabIndex = 4
        Me.Label272.Text = "شروع"
        'Label274
        Me.Label274.AutoSize = True
        Me.Label274.BackColor = System.Drawing.Color.Transparent
        Me.Label274.Location = New System.Drawing.Point(5, 71)
        Me.Label274.Name = "Label274"
        Me.Label274.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label274.Size = New System.Drawing.Size(66, 16)
        Me.Label274.TabIndex = 2
        Me.Label274.Text = "00:00:00"
        'Label275
        Me.Label275.AutoSize = True
        Me.Label275.BackColor = System.Drawing.Color.Transparent
        Me.Label275.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label275.ForeColor = System.Drawing.Color.Green
        Me.Label275.Location = New System.Drawing.Point(13, 47)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(20, 16)
        Me.Label275.TabIndex = 1
        Me.Label275.Text = "نام"
        'Label276
        Me.Label276.AutoSize = True
        Me.Label276.BackColor = System.Drawing.Color.Transparent
        Me.Label276.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label276.ForeColor = System.Drawing.Color.Blue
        Me.Label276.Location = New System.Drawing.Point(20, 27)
        Me.Label276.Name = "Label276"
        Me.Label276.Size = New System.Drawing.Size(52, 16)
        Me.Label276.TabIndex = 0
        Me.Label276.Text = "کد مشتری"
        'PictureBox315
        Me.PictureBox315.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox315.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox315.Image = My.Resources.Resources.GH__1_
        Me.PictureBox315.Location = New System.Drawing.Point(66, 200)
        Me.PictureBox315.Name = "PictureBox315"
        Me.PictureBox315.Size = New System.Drawing.Size(24, 26)
        Me.PictureBox315.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox315.TabIndex = 84
        Me.PictureBox315.TabStop = False
        'PictureBox266
        Me.PictureBox266.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox266.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox266.Image = CType(resources.GetObject("PictureBox266.Image"), System.Drawing.Image)
        Me.PictureBox266.Location = New System.Drawing.Point(6, 12)
        Me.PictureBox266.Name = "PictureBox266"
        Me.PictureBox266.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox266.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox266.TabIndex = 88
        Me.PictureBox266.TabStop = False
        'PictureBox231
        Me.PictureBox231.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox231.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox231.Image = CType(resources.GetObject("PictureBox231.Image"), System.Drawing.Image)
        Me.PictureBox231.Location = New System.Drawing.Point(10, 175)
        Me.PictureBox231.Name = "PictureBox231"
        Me.PictureBox231.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox231.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox231.TabIndex = 87
        Me.PictureBox231.TabStop = False
        'PictureBox179
        Me.PictureBox179.Image = CType(resources.GetObject("PictureBox179.Image"), System.Drawing.Image)
        Me.PictureBox179.Location = New System.Drawing.Point(94, 167)
        Me.PictureBox179.Name = "PictureBox179"
        Me.PictureBox179.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox179.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox179.TabIndex = 85
        Me.PictureBox179.TabStop = False
        Me.PictureBox179.Visible = False
        'PictureBox180
        Me.PictureBox180.Image = CType(resources.GetObject("PictureBox180.Image"), System.Drawing.Image)
        Me.PictureBox180.Location = New System.Drawing.Point(94, 145)
        Me.PictureBox180.Name = "PictureBox180"
        Me.PictureBox180.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox180.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox180.TabIndex = 82
        Me.PictureBox180.TabStop = False
        Me.PictureBox180.Visible = False
        'PictureBox105
        Me.PictureBox105.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox105.Image = CType(resources.GetObject("PictureBox105.Image"), System.Drawing.Image)
        Me.PictureBox105.Location = New System.Drawing.Point(107, 71)
        Me.PictureBox105.Name = "PictureBox105"
        Me.PictureBox105.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox105.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox105.TabIndex = 48
        Me.PictureBox105.TabStop = False
        'PictureBox106
        Me.PictureBox106.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox106.Image = CType(resources.GetObject("PictureBox106.Image"), System.Drawing.Image)
        Me.PictureBox106.Location = New System.Drawing.Point(142, 30)
        Me.PictureBox106.Name = "PictureBox106"
        Me.PictureBox106.Size = New System.Drawing.Size(18, 18)
        Me.PictureBox106.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox106.TabIndex = 47
        Me.PictureBox106.TabStop = False
        'PictureBox20
        Me.PictureBox20.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox20.Image = CType(resources.GetObject("PictureBox20.Image"), System.Drawing.Image)
        Me.PictureBox20.Location = New System.Drawing.Point(60, 120)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox20.TabIndex = 30
        Me.PictureBox20.TabStop = False
        'PictureBox359
        Me.PictureBox359.Image = My.Resources.Resources.wave2
        Me.PictureBox359.Location = New System.Drawing.Point(394, 235)
        Me.PictureBox359.Name = "PictureBox359"
        Me.PictureBox359.Size = New System.Drawing.Size(748, 37)
        Me.PictureBox359.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox359.TabIndex = 84
        Me.PictureBox359.TabStop = False
        'TabPage6
        Me.TabPage6.BackColor = System.Drawing.Color.DarkGray
        Me.TabPage6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage6.Controls.Add(Me.GroupBox57)
        Me.TabPage6.Controls.Add(Me.GroupBox25)
        Me.TabPage6.Controls.Add(Me.GroupBox26)
        Me.TabPage6.Controls.Add(Me.GroupBox27)
        Me.TabPage6.Controls.Add(Me.GroupBox28)
        Me.TabPage6.Controls.Add(Me.GroupBox29)
        Me.TabPage6.Controls.Add(Me.GroupBox30)
        Me.TabPage6.Controls.Add(Me.GroupBox31)
        Me.TabPage6.Controls.Add(Me.GroupBox32)
        Me.TabPage6.Controls.Add(Me.GroupBox33)
        Me.TabPage6.Controls.Add(Me.GroupBox34)
        Me.TabPage6.Controls.Add(Me.GroupBox35)
        Me.TabPage6.Controls.Add(Me.GroupBox36)
        Me.TabPage6.Controls.Add(Me.PictureBox360)
        Me.TabPage6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TabPage6.Location = New System.Drawing.Point(4, 28)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(1142, 508)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "از 25 تا 36"
        'GroupBox57
        Me.GroupBox57.Controls.Add(Me.Label439)
        Me.GroupBox57.Controls.Add(Me.Label440)
        Me.GroupBox57.Controls.Add(Me.PictureBox292)
        Me.GroupBox57.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox57.Location = New System.Drawing.Point(2, -3)
        Me.GroupBox57.Name = "GroupBox57"
        Me.GroupBox57.Size = New System.Drawing.Size(1127, 504)
        Me.GroupBox57.TabIndex = 84
        Me.GroupBox57.TabStop = False
        Me.GroupBox57.Visible = False
        'Label439
        Me.Label439.AutoSize = True
        Me.Label439.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label439.Location = New System.Drawing.Point(644, 236)
        Me.Label439.Name = "Label439"
        Me.Label439.Size = New System.Drawing.Size(128, 25)
        Me.Label439.TabIndex = 85
        Me.Label439.Text = "کاربر گرامی :"
        'Label440
        Me.Label440.AutoSize = True
        Me.Label440.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label440.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label440.Location = New System.Drawing.Point(312, 279)
        Me.Label440.Name = "Label440"
        Me.Label440.Size = New System.Drawing.Size(457, 19)
        Me.Label440.TabIndex = 0
        Me.Label440.Text = "امکان استفاده از این قسمت فقط در نسخه (پیشرفته)  موجود است"
        'PictureBox292
        Me.PictureBox292.Image = My.Resources.Resources._001_50
        Me.PictureBox292.Location = New System.Drawing.Point(807, 232)
        Me.PictureBox292.Name = "PictureBox292"
        Me.PictureBox292.Size = New System.Drawing.Size(57, 60)
        Me.PictureBox292.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox292.TabIndex = 84
        Me.PictureBox292.TabStop = False
        'GroupBox25
        Me.GroupBox25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox25.Controls.Add(Me.Label571)
        Me.GroupBox25.Controls.Add(Me.TextBox18)
        Me.GroupBox25.Controls.Add(Me.CheckBox72)
        Me.GroupBox25.Controls.Add(Me.Label406)
        Me.GroupBox25.Controls.Add(Me.CheckBox73)
        Me.GroupBox25.Controls.Add(Me.Label407)
        Me.GroupBox25.Controls.Add(Me.Button25)
        Me.GroupBox25.Controls.Add(Me.Label4)
        Me.GroupBox25.Controls.Add(Me.Label6)
        Me.GroupBox25.Controls.Add(Me.Label21)
        Me.GroupBox25.Controls.Add(Me.Label33)
        Me.GroupBox25.Controls.Add(Me.Label43)
        Me.GroupBox25.Controls.Add(Me.Label45)
        Me.GroupBox25.Controls.Add(Me.Label55)
        Me.GroupBox25.Controls.Add(Me.Label57)
        Me.GroupBox25.Controls.Add(Me.PictureBox331)
        Me.GroupBox25.Controls.Add(Me.PictureBox277)
        Me.GroupBox25.Controls.Add(Me.PictureBox239)
        Me.GroupBox25.Controls.Add(Me.PictureBox199)
        Me.GroupBox25.Controls.Add(Me.PictureBox200)
        Me.GroupBox25.Controls.Add(Me.PictureBox129)
        Me.GroupBox25.Controls.Add(Me.PictureBox130)
        Me.GroupBox25.Controls.Add(Me.PictureBox25)
        Me.GroupBox25.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox25.ForeColor = System.Drawing.Color.Black
        Me.GroupBox25.Location = New System.Drawing.Point(6, 274)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(183, 232)
        Me.GroupBox25.TabIndex = 48
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "کنسول شماره 36"
        'Label571
        Me.Label571.AutoSize = True
        Me.Label571.BackColor = System.Drawing.Color.Transparent
        Me.Label571.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label571.Location = New System.Drawing.Point(8, 118)
        Me.Label571.Name = "Label571"
        Me.Label571.Size = New System.Drawing.Size(14, 16)
        Me.Label571.TabIndex = 91
        Me.Label571.Text = "-"
        'TextBox18
        Me.TextBox18.Location = New System.Drawing.Point(32, -5)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(142, 23)
        Me.TextBox18.TabIndex = 89
        Me.TextBox18.Visible = False
        'CheckBox72
        Me.CheckBox72.AutoSize = True
        Me.CheckBox72.Location = New System.Drawing.Point(123, 175)
        Me.CheckBox72.Name = "CheckBox72"
        Me.CheckBox72.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox72.TabIndex = 86
        Me.CheckBox72.UseVisualStyleBackColor = True
        Me.CheckBox72.Visible = False
        'Label406
        Me.Label406.AutoSize = True
        Me.Label406.Location = New System.Drawing.Point(17, 171)
        Me.Label406.Name = "Label406"
        Me.Label406.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label406.Size = New System.Drawing.Size(16, 16)
        Me.Label406.TabIndex = 84
        Me.Label406.Text = "0"
        Me.Label406.Visible = False
        'CheckBox73
        Me.CheckBox73.AutoSize = True
        Me.CheckBox73.Location = New System.Drawing.Point(123, 153)
        Me.CheckBox73.Name = "CheckBox73"
        Me.CheckBox73.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox73.TabIndex = 83
        Me.CheckBox73.UseVisualStyleBackColor = True
        Me.CheckBox73.Visible = False
        'Label407
        Me.Label407.AutoSize = True
        Me.Label407.Location = New System.Drawing.Point(17, 149)
        Me.Label407.Name = "Label407"
        Me.Label407.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label407.Size = New System.Drawing.Size(16, 16)
        Me.Label407.TabIndex = 81
        Me.Label407.Text = "0"
        Me.Label407.Visible = False
        'Button25
        Me.Button25.Location = New System.Drawing.Point(104, 188)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(75, 39)
        Me.Button25.TabIndex = 12
        Me.Button25.Text = "شروع"
        Me.Button25.UseVisualStyleBackColor = True
        'Label4
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(5, 117)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(16, 16)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "0"
        Me.Label4.Visible = False
        'Label6
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label6.Location = New System.Drawing.Point(123, 117)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(52, 16)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "کنسول"
        'Label21
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Location = New System.Drawing.Point(5, 94)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(66, 16)
        Me.Label21.TabIndex = 8
        Me.Label21.Text = "00:00:00"
        'Label33
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Location = New System.Drawing.Point(139, 92)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(35, 16)
        Me.Label33.TabIndex = 6
        Me.Label33.Text = "مدت"
        'Label43
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Location = New System.Drawing.Point(127, 67)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(45, 16)
        Me.Label43.TabIndex = 4
        Me.Label43.Text = "شروع"
        'Label45
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Location = New System.Drawing.Point(5, 71)
        Me.Label45.Name = "Label45"
        Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label45.Size = New System.Drawing.Size(66, 16)
        Me.Label45.TabIndex = 2
        Me.Label45.Text = "00:00:00"
        'Label55
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label55.ForeColor = System.Drawing.Color.Green
        Me.Label55.Location = New System.Drawing.Point(20, 47)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(20, 16)
        Me.Label55.TabIndex = 1
        Me.Label55.Text = "نام"
        'Label57
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label57.ForeColor = System.Drawing.Color.Blue
        Me.Label57.Location = New System.Drawing.Point(21, 32)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(52, 16)
        Me.Label57.TabIndex = 0
        Me.Label57.Text = "کد مشتری"
        'PictureBox331
        Me.PictureBox331.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox331.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox331.Image = My.Resources.Resources.GH__1_
        Me.PictureBox331.Location = New System.Drawing.Point(66, 201)
        Me.PictureBox331.Name = "PictureBox331"
        Me.PictureBox331.Size = New System.Drawing.Size(24, 26)
        Me.PictureBox331.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox331.TabIndex = 90
        Me.PictureBox331.TabStop = False
        'PictureBox277
        Me.PictureBox277.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox277.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox277.Image = CType(resources.GetObject("PictureBox277.Image"), System.Drawing.Image)
        Me.PictureBox277.Location = New System.Drawing.Point(6, 12)
        Me.PictureBox277.Name = "PictureBox277"
        Me.PictureBox277.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox277.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox277.TabIndex = 88
        Me.PictureBox277.TabStop = False
        'PictureBox239
        Me.PictureBox239.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox239.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox239.Image = CType(resources.GetObject("PictureBox239.Image"), System.Drawing.Image)
        Me.PictureBox239.Location = New System.Drawing.Point(10, 175)
        Me.PictureBox239.Name = "PictureBox239"
        Me.PictureBox239.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox239.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox239.TabIndex = 87
        Me.PictureBox239.TabStop = False
        'PictureBox199
        Me.PictureBox199.Image = CType(resources.GetObject("PictureBox199.Image"), System.Drawing.Image)
        Me.PictureBox199.Location = New System.Drawing.Point(93, 171)
        Me.PictureBox199.Name = "PictureBox199"
        Me.PictureBox199.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox199.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox199.TabIndex = 85
        Me.PictureBox199.TabStop = False
        Me.PictureBox199.Visible = False
        'PictureBox200
        Me.PictureBox200.Image = CType(resources.GetObject("PictureBox200.Image"), System.Drawing.Image)
        Me.PictureBox200.Location = New System.Drawing.Point(93, 149)
        Me.PictureBox200.Name = "PictureBox200"
        Me.PictureBox200.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox200.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox200.TabIndex = 82
        Me.PictureBox200.TabStop = False
        Me.PictureBox200.Visible = False
        'PictureBox129
        Me.PictureBox129.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox129.Image = CType(resources.GetObject("PictureBox129.Image"), System.Drawing.Image)
        Me.PictureBox129.Location = New System.Drawing.Point(107, 71)
        Me.PictureBox129.Name = "PictureBox129"
        Me.PictureBox129.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox129.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox129.TabIndex = 48
        Me.PictureBox129.TabStop = False
        'PictureBox130
        Me.PictureBox130.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox130.Image = CType(resources.GetObject("PictureBox130.Image"), System.Drawing.Image)
        Me.PictureBox130.Location = New System.Drawing.Point(142, 30)
        Me.PictureBox130.Name = "PictureBox130"
        Me.PictureBox130.Size = New System.Drawing.Size(18, 18)
        Me.PictureBox130.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox130.TabIndex = 47
        Me.PictureBox130.TabStop = False
        'PictureBox25
        Me.PictureBox25.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox25.Image = CType(resources.GetObject("PictureBox25.Image"), System.Drawing.Image)
        Me.PictureBox25.Location = New System.Drawing.Point(60, 118)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox25.TabIndex = 22
        Me.PictureBox25.TabStop = False
        'GroupBox26
        Me.GroupBox26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox26.Controls.Add(Me.Label570)
        Me.GroupBox26.Controls.Add(Me.TextBox19)
        Me.GroupBox26.Controls.Add(Me.CheckBox70)
        Me.GroupBox26.Controls.Add(Me.Label404)
        Me.GroupBox26.Controls.Add(Me.CheckBox71)
        Me.GroupBox26.Controls.Add(Me.Label405)
        Me.GroupBox26.Controls.Add(Me.Button26)
        Me.GroupBox26.Controls.Add(Me.Label67)
        Me.GroupBox26.Controls.Add(Me.Label69)
        Me.GroupBox26.Controls.Add(Me.Label81)
        Me.GroupBox26.Controls.Add(Me.Label93)
        Me.GroupBox26.Controls.Add(Me.Label103)
        Me.GroupBox26.Controls.Add(Me.Label105)
        Me.GroupBox26.Controls.Add(Me.Label115)
        Me.GroupBox26.Controls.Add(Me.Label117)
        Me.GroupBox26.Controls.Add(Me.PictureBox330)
        Me.GroupBox26.Controls.Add(Me.PictureBox278)
        Me.GroupBox26.Controls.Add(Me.PictureBox240)
        Me.GroupBox26.Controls.Add(Me.PictureBox197)
        Me.GroupBox26.Controls.Add(Me.PictureBox198)
        Me.GroupBox26.Controls.Add(Me.PictureBox132)
        Me.GroupBox26.Controls.Add(Me.PictureBox133)
        Me.GroupBox26.Controls.Add(Me.PictureBox26)
        Me.GroupBox26.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox26.ForeColor = System.Drawing.Color.Black
        Me.GroupBox26.Location = New System.Drawing.Point(195, 274)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(183, 232)
        Me.GroupBox26.TabIndex = 47
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "کنسول شماره 35"
        'Label570
        Me.Label570.AutoSize = True
        Me.Label570.BackColor = System.Drawing.Color.Transparent
        Me.Label570.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label570.Location = New System.Drawing.Point(8, 118)
        Me.Label570.Name = "Label570"
        Me.Label570.Size = New System.Drawing.Size(14, 16)
        Me.Label570.TabIndex = 91
        Me.Label570.Text = "-"
        'TextBox19
        Me.TextBox19.Location = New System.Drawing.Point(30, -5)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(142, 23)
        Me.TextBox19.TabIndex = 89
        Me.TextBox19.Visible = False
        'CheckBox70
        Me.CheckBox70.AutoSize = True
        Me.CheckBox70.Location = New System.Drawing.Point(123, 175)
        Me.CheckBox70.Name = "CheckBox70"
        Me.CheckBox70.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox70.TabIndex = 86
        Me.CheckBox70.UseVisualStyleBackColor = True
        Me.CheckBox70.Visible = False
        'Label404
        Me.Label404.AutoSize = True
        Me.Label404.Location = New System.Drawing.Point(17, 171)
        Me.Label404.Name = "Label404"
        Me.Label404.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label404.Size = New System.Drawing.Size(16, 16)
        Me.Label404.TabIndex = 84
        Me.Label404.Text = "0"
        Me.Label404.Visible = False
        'CheckBox71
        Me.CheckBox71.AutoSize = True
        Me.CheckBox71.Location = New System.Drawing.Point(123, 153)
        Me.CheckBox71.Name = "CheckBox71"
        Me.CheckBox71.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox71.TabIndex = 83
        Me.CheckBox71.UseVisualStyleBackColor = True
        Me.CheckBox71.Visible = False
        'Label405
        Me.Label405.AutoSize = True
        Me.Label405.Location = New System.Drawing.Point(17, 149)
        Me.Label405.Name = "Label405"
        Me.Label405.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label405.Size = New System.Drawing.Size(16, 16)
        Me.Label405.TabIndex = 81
        Me.Label405.Text = "0"
        Me.Label405.Visible = False
        'Button26
        Me.Button26.Location = New System.Drawing.Point(104, 188)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(75, 39)
        Me.Button26.TabIndex = 12
        Me.Button26.Text = "شروع"
        Me.Button26.UseVisualStyleBackColor = True
        'Label67
        Me.Label67.AutoSize = True
        Me.Label67.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label67.Location = New System.Drawing.Point(5, 117)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(16, 16)
        Me.Label67.TabIndex = 11
        Me.Label67.Text = "0"
        Me.Label67.Visible = False
        'Label69
        Me.Label69.AutoSize = True
        Me.Label69.BackColor = System.Drawing.Color.Transparent
        Me.Label69.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label69.Location = New System.Drawing.Point(123, 117)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(52, 16)
        Me.Label69.TabIndex = 10
        Me.Label69.Text = "کنسول"
        'Label81
        Me.Label81.AutoSize = True
        Me.Label81.BackColor = System.Drawing.Color.Transparent
        Me.Label81.Location = New System.Drawing.Point(5, 94)
        Me.Label81.Name = "Label81"
        Me.Label81.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label81.Size = New System.Drawing.Size(66, 16)
        Me.Label81.TabIndex = 8
        Me.Label81.Text = "00:00:00"
        'Label93
        Me.Label93.AutoSize = True
        Me.Label93.BackColor = System.Drawing.Color.Transparent
        Me.Label93.Location = New System.Drawing.Point(139, 92)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(35, 16)
        Me.Label93.TabIndex = 6
        Me.Label93.Text = "مدت"
        'Label103
        Me.Label103.AutoSize = True
        Me.Label103.BackColor = System.Drawing.Color.Transparent
        Me.Label103.Location = New System.Drawing.Point(127, 67)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(45, 16)
        Me.Label103.TabIndex = 4
        Me.Label103.Text = "شروع"
        'Label105
        Me.Label105.AutoSize = True
        Me.Label105.BackColor = System.Drawing.Color.Transparent
        Me.Label105.Location = New System.Drawing.Point(5, 71)
        Me.Label105.Name = "Label105"
        Me.Label105.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label105.Size = New System.Drawing.Size(66, 16)
        Me.Label105.TabIndex = 2
        Me.Label105.Text = "00:00:00"
        'Label115
        Me.Label115.AutoSize = True
        Me.Label115.BackColor = System.Drawing.Color.Transparent
        Me.Label115.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label115.ForeColor = System.Drawing.Color.Green
        Me.Label115.Location = New System.Drawing.Point(20, 47)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(20, 16)
        Me.Label115.TabIndex = 1
        Me.Label115.Text = "نام"
        'Label117
        Me.Label117.AutoSize = True
        Me.Label117.BackColor = System.Drawing.Color.Transparent
        Me.Label117.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label117.ForeColor = System.Drawing.Color.Blue
        Me.Label117.Location = New System.Drawing.Point(21, 32)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(52, 16)
        Me.Label117.TabIndex = 0
        Me.Label117.Text = "کد مشتری"
        'PictureBox330
        Me.PictureBox330.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox330.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox330.Image = My.Resources.Resources.GH__1_
        Me.PictureBox330.Location = New System.Drawing.Point(66, 201)
        Me.PictureBox330.Name = "PictureBox330"
        Me.PictureBox330.Size = New System.Drawing.Size(24, 26)
        Me.PictureBox330.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox330.TabIndex = 90
        Me.PictureBox330.TabStop = False
        'PictureBox278
        Me.PictureBox278.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox278.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox278.Image = CType(resources.GetObject("PictureBox278.Image"), System.Drawing.Image)
        Me.PictureBox278.Location = New System.Drawing.Point(6, 12)
        Me.PictureBox278.Name = "PictureBox278"
        Me.PictureBox278.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox278.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox278.TabIndex = 88
        Me.PictureBox278.TabStop = False
        'PictureBox240
        Me.PictureBox240.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox240.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox240.Image = CType(resources.GetObject("PictureBox240.Image"), System.Drawing.Image)
        Me.PictureBox240.Location = New System.Drawing.Point(10, 175)
        Me.PictureBox240.Name = "PictureBox240"
        Me.PictureBox240.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox240.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox240.TabIndex = 87
        Me.PictureBox240.TabStop = False
        'PictureBox197
        Me.PictureBox197.Image = CType(resources.GetObject("PictureBox197.Image"), System.Drawing.Image)
        Me.PictureBox197.Location = New System.Drawing.Point(93, 171)
        Me.PictureBox197.Name = "PictureBox197"
        Me.PictureBox197.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox197.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox197.TabIndex = 85
        Me.PictureBox197.TabStop = False
        Me.PictureBox197.Visible = False
        'PictureBox198
        Me.PictureBox198.Image = CType(resources.GetObject("PictureBox198.Image"), System.Drawing.Image)
        Me.PictureBox198.Location = New System.Drawing.Point(93, 149)
        Me.PictureBox198.Name = "PictureBox198"
        Me.PictureBox198.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox198.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox198.TabIndex = 82
        Me.PictureBox198.TabStop = False
        Me.PictureBox198.Visible = False
        'PictureBox132
        Me.PictureBox132.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox132.Image = CType(resources.GetObject("PictureBox132.Image"), System.Drawing.Image)
        Me.PictureBox132.Location = New System.Drawing.Point(107, 71)
        Me.PictureBox132.Name = "PictureBox132"
        Me.PictureBox132.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox132.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox132.TabIndex = 48
        Me.PictureBox132.TabStop = False
        'PictureBox133
        Me.PictureBox133.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox133.Image = CType(resources.GetObject("PictureBox133.Image"), System.Drawing.Image)
        Me.PictureBox133.Location = New System.Drawing.Point(142, 30)
        Me.PictureBox133.Name = "PictureBox133"
        Me.PictureBox133.Size = New System.Drawing.Size(18, 18)
        Me.PictureBox133.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox133.TabIndex = 47
        Me.PictureBox133.TabStop = False
        'PictureBox26
        Me.PictureBox26.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox26.Image = CType(resources.GetObject("PictureBox26.Image"), System.Drawing.Image)
        Me.PictureBox26.Location = New System.Drawing.Point(60, 118)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox26.TabIndex = 21
        Me.PictureBox26.TabStop = False
        'GroupBox27
        Me.GroupBox27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox27.Controls.Add(Me.Label569)
        Me.GroupBox27.Controls.Add(Me.TextBox20)
        Me.GroupBox27.Controls.Add(Me.CheckBox68)
        Me.GroupBox27.Controls.Add(Me.Label402)
        Me.GroupBox27.Controls.Add(Me.CheckBox69)
        Me.GroupBox27.Controls.Add(Me.Label403)
        Me.GroupBox27.Controls.Add(Me.Button27)
        Me.GroupBox27.Controls.Add(Me.Label127)
        Me.GroupBox27.Controls.Add(Me.Label129)
        Me.GroupBox27.Controls.Add(Me.Label141)
        Me.GroupBox27.Controls.Add(Me.Label153)
        Me.GroupBox27.Controls.Add(Me.Label163)
        Me.GroupBox27.Controls.Add(Me.Label165)
        Me.GroupBox27.Controls.Add(Me.Label175)
        Me.GroupBox27.Controls.Add(Me.Label177)
        Me.GroupBox27.Controls.Add(Me.PictureBox329)
        Me.GroupBox27.Controls.Add(Me.PictureBox279)
        Me.GroupBox27.Controls.Add(Me.PictureBox241)
        Me.GroupBox27.Controls.Add(Me.PictureBox195)
        Me.GroupBox27.Controls.Add(Me.PictureBox196)
        Me.GroupBox27.Controls.Add(Me.PictureBox135)
        Me.GroupBox27.Controls.Add(Me.PictureBox136)
        Me.GroupBox27.Controls.Add(Me.PictureBox27)
        Me.GroupBox27.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox27.ForeColor = System.Drawing.Color.Black
        Me.GroupBox27.Location = New System.Drawing.Point(383, 274)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(183, 232)
        Me.GroupBox27.TabIndex = 46
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = "کنسول شماره 34"
        'Label569
        Me.Label569.AutoSize = True
        Me.Label569.BackColor = System.Drawing.Color.Transparent
        Me.Label569.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label569.Location = New System.Drawing.Point(8, 118)
        Me.Label569.Name = "Label569"
        Me.Label569.Size = New System.Drawing.Size(14, 16)
        Me.Label569.TabIndex = 91
        Me.Label569.Text = "-"
        'TextBox20
        Me.TextBox20.Location = New System.Drawing.Point(30, -5)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(142, 23)
        Me.TextBox20.TabIndex = 89
        Me.TextBox20.Visible = False
        'CheckBox68
        Me.CheckBox68.AutoSize = True
        Me.CheckBox68.Location = New System.Drawing.Point(123, 175)
        Me.CheckBox68.Name = "CheckBox68"
        Me.CheckBox68.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox68.TabIndex = 86
        Me.CheckBox68.UseVisualStyleBackColor = True
        Me.CheckBox68.Visible = False
        'Label402
        Me.Label402.AutoSize = True
        Me.Label402.Location = New System.Drawing.Point(17, 171)
        Me.Label402.Name = "Label402"
        Me.Label402.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label402.Size = New System.Drawing.Size(16, 16)
        Me.Label402.TabIndex = 84
        Me.Label402.Text = "0"
        Me.Label402.Visible = False
        'CheckBox69
        Me.CheckBox69.AutoSize = True
        Me.CheckBox69.Location = New System.Drawing.Point(123, 153)
        Me.CheckBox69.Name = "CheckBox69"
        Me.CheckBox69.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox69.TabIndex = 83
        Me.CheckBox69.UseVisualStyleBackColor = True
        Me.CheckBox69.Visible = False
        'Label403
        Me.Label403.AutoSize = True
        Me.Label403.Location = New System.Drawing.Point(17, 149)
        Me.Label403.Name = "Label403"
        Me.Label403.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label403.Size = New System.Drawing.Size(16, 16)
        Me.Label403.TabIndex = 81
        Me.Label403.Text = "0"
        Me.Label403.Visible = False
        'Button27
        Me.Button27.Location = New System.Drawing.Point(104, 188)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(75, 39)
        Me.Button27.TabIndex = 12
        Me.Button27.Text = "شروع"
        Me.Button27.UseVisualStyleBackColor = True
        'Label127
        Me.Label127.AutoSize = True
        Me.Label127.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label127.Location = New System.Drawing.Point(5, 117)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(16, 16)
        Me.Label127.TabIndex = 11
        Me.Label127.Text = "0"
        Me.Label127.Visible = False
        'Label129
        Me.Label129.AutoSize = True
        Me.Label129.BackColor = System.Drawing.Color.Transparent
        Me.Label129.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label129.Location = New System.Drawing.Point(123, 117)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(52, 16)
        Me.Label129.TabIndex = 10
        Me.Label129.Text = "کنسول"
        'Label141
        Me.Label141.AutoSize = True
        Me.Label141.BackColor = System.Drawing.Color.Transparent
        Me.Label141.Location = New System.Drawing.Point(5, 94)
        Me.Label141.Name = "Label141"
        Me.Label141.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label141.Size = New System.Drawing.Size(66, 16)
        Me.Label141.TabIndex = 8
        Me.Label141.Text = "00:00:00"
        'Label153
        Me.Label153.AutoSize = True
        Me.Label153.BackColor = System.Drawing.Color.Transparent
        Me.Label153.Location = New System.Drawing.Point(139, 92)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(35, 16)
        Me.Label153.TabIndex = 6
        Me.Label153.Text = "مدت"
        'Label163
        Me.Label163.AutoSize = True
        Me.Label163.BackColor = System.Drawing.Color.Transparent
        Me.Label163.Location = New System.Drawing.Point(127, 67)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(45, 16)
        Me.Label163.TabIndex = 4
        Me.Label163.Text = "شروع"
        'Label165
        Me.Label165.AutoSize = True
        Me.Label165.BackColor = System.Drawing.Color.Transparent
        Me.Label165.Location = New System.Drawing.Point(5, 71)
        Me.Label165.Name = "Label165"
        Me.Label165.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label165.Size = New System.Drawing.Size(66, 16)
        Me.Label165.TabIndex = 2
        Me.Label165.Text = "00:00:00"
        'Label175
        Me.Label175.AutoSize = True
        Me.Label175.BackColor = System.Drawing.Color.Transparent
        Me.Label175.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label175.ForeColor = System.Drawing.Color.Green
        Me.Label175.Location = New System.Drawing.Point(20, 47)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(20, 16)
        Me.Label175.TabIndex = 1
        Me.Label175.Text = "نام"
        'Label177
        Me.Label177.AutoSize = True
        Me.Label177.BackColor = System.Drawing.Color.Transparent
        Me.Label177.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label177.ForeColor = System.Drawing.Color.Blue
        Me.Label177.Location = New System.Drawing.Point(21, 32)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(52, 16)
        Me.Label177.TabIndex = 0
        Me.Label177.Text = "کد مشتری"
        'PictureBox329
        Me.PictureBox329.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox329.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox329.Image = My.Resources.Resources.GH__1_
        Me.PictureBox329.Location = New System.Drawing.Point(67, 201)
        Me.PictureBox329.Name = "PictureBox329"
        Me.PictureBox329.Size = New System.Drawing.Size(24, 26)
        Me.PictureBox329.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox329.TabIndex = 90
        Me.PictureBox329.TabStop = False
        'PictureBox279
        Me.PictureBox279.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox279.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox279.Image = CType(resources.GetObject("PictureBox279.Image"), System.Drawing.Image)
        Me.PictureBox279.Location = New System.Drawing.Point(6, 12)
        Me.PictureBox279.Name = "PictureBox279"
        Me.PictureBox279.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox279.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox279.TabIndex = 88
        Me.PictureBox279.TabStop = False
        'PictureBox241
        Me.PictureBox241.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox241.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox241.Image = CType(resources.GetObject("PictureBox241.Image"), System.Drawing.Image)
        Me.PictureBox241.Location = New System.Drawing.Point(10, 175)
        Me.PictureBox241.Name = "PictureBox241"
        Me.PictureBox241.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox241.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox241.TabIndex = 87
        Me.PictureBox241.TabStop = False
        'PictureBox195
        Me.PictureBox195.Image = CType(resources.GetObject("PictureBox195.Image"), System.Drawing.Image)
        Me.PictureBox195.Location = New System.Drawing.Point(93, 171)
        Me.PictureBox195.Name = "PictureBox195"
        Me.PictureBox195.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox195.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox195.TabIndex = 85
        Me.PictureBox195.TabStop = False
        Me.PictureBox195.Visible = False
        'PictureBox196
        Me.PictureBox196.Image = CType(resources.GetObject("PictureBox196.Image"), System.Drawing.Image)
        Me.PictureBox196.Location = New System.Drawing.Point(93, 149)
        Me.PictureBox196.Name = "PictureBox196"
        Me.PictureBox196.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox196.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox196.TabIndex = 82
        Me.PictureBox196.TabStop = False
        Me.PictureBox196.Visible = False
        'PictureBox135
        Me.PictureBox135.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox135.Image = CType(resources.GetObject("PictureBox135.Image"), System.Drawing.Image)
        Me.PictureBox135.Location = New System.Drawing.Point(107, 71)
        Me.PictureBox135.Name = "PictureBox135"
        Me.PictureBox135.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox135.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox135.TabIndex = 48
        Me.PictureBox135.TabStop = False
        'PictureBox136
        Me.PictureBox136.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox136.Image = CType(resources.GetObject("PictureBox136.Image"), System.Drawing.Image)
        Me.PictureBox136.Location = New System.Drawing.Point(142, 30)
        Me.PictureBox136.Name = "PictureBox136"
        Me.PictureBox136.Size = New System.Drawing.Size(18, 18)
        Me.PictureBox136.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox136.TabIndex = 47
        Me.PictureBox136.TabStop = False
        'PictureBox27
        Me.PictureBox27.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox27.Image = CType(resources.GetObject("PictureBox27.Image"), System.Drawing.Image)
        Me.PictureBox27.Location = New System.Drawing.Point(60, 118)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox27.TabIndex = 20
        Me.PictureBox27.TabStop = False
        'GroupBox28
        Me.GroupBox28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox28.Controls.Add(Me.Label568)
        Me.GroupBox28.Controls.Add(Me.TextBox21)
        Me.GroupBox28.Controls.Add(Me.CheckBox66)
        Me.GroupBox28.Controls.Add(Me.Label400)
        Me.GroupBox28.Controls.Add(Me.CheckBox67)
        Me.GroupBox28.Controls.Add(Me.Label401)
        Me.GroupBox28.Controls.Add(Me.Button28)
        Me.GroupBox28.Controls.Add(Me.Label187)
        Me.GroupBox28.Controls.Add(Me.Label189)
        Me.GroupBox28.Controls.Add(Me.Label201)
        Me.GroupBox28.Controls.Add(Me.Label213)
        Me.GroupBox28.Controls.Add(Me.Label223)
        Me.GroupBox28.Controls.Add(Me.Label225)
        Me.GroupBox28.Controls.Add(Me.Label235)
        Me.GroupBox28.Controls.Add(Me.Label237)
        Me.GroupBox28.Controls.Add(Me.PictureBox328)
        Me.GroupBox28.Controls.Add(Me.PictureBox280)
        Me.GroupBox28.Controls.Add(Me.PictureBox242)
        Me.GroupBox28.Controls.Add(Me.PictureBox193)
        Me.GroupBox28.Controls.Add(Me.PictureBox194)
        Me.GroupBox28.Controls.Add(Me.PictureBox138)
    End Sub
End Class
