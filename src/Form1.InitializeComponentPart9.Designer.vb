Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Label322.TabIndex = 10
        Me.Label322.Text = "کنسول"
        Me.CheckBox57.AutoSize = True
        Me.CheckBox57.Location = New System.Drawing.Point(124, 149)
        Me.CheckBox57.Name = "CheckBox57"
        Me.CheckBox57.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox57.TabIndex = 95
        Me.CheckBox57.UseVisualStyleBackColor = True
        Me.CheckBox57.Visible = False
        Me.Label324.AutoSize = True
        Me.Label324.BackColor = System.Drawing.Color.Transparent
        Me.Label324.Location = New System.Drawing.Point(5, 94)
        Me.Label324.Name = "Label324"
        Me.Label324.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label324.Size = New System.Drawing.Size(66, 16)
        Me.Label324.TabIndex = 8
        Me.Label324.Text = "00:00:00"
        Me.Label323.AutoSize = True
        Me.Label323.Location = New System.Drawing.Point(18, 145)
        Me.Label323.Name = "Label323"
        Me.Label323.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label323.Size = New System.Drawing.Size(16, 16)
        Me.Label323.TabIndex = 93
        Me.Label323.Text = "0"
        Me.Label323.Visible = False
        Me.Label326.AutoSize = True
        Me.Label326.BackColor = System.Drawing.Color.Transparent
        Me.Label326.Location = New System.Drawing.Point(139, 92)
        Me.Label326.Name = "Label326"
        Me.Label326.Size = New System.Drawing.Size(35, 16)
        Me.Label326.TabIndex = 6
        Me.Label326.Text = "مدت"
        Me.Label327.AutoSize = True
        Me.Label327.BackColor = System.Drawing.Color.Transparent
        Me.Label327.Location = New System.Drawing.Point(127, 67)
        Me.Label327.Name = "Label327"
        Me.Label327.Size = New System.Drawing.Size(45, 16)
        Me.Label327.TabIndex = 4
        Me.Label327.Text = "شروع"
        Me.Label328.AutoSize = True
        Me.Label328.BackColor = System.Drawing.Color.Transparent
        Me.Label328.Location = New System.Drawing.Point(5, 71)
        Me.Label328.Name = "Label328"
        Me.Label328.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label328.Size = New System.Drawing.Size(66, 16)
        Me.Label328.TabIndex = 2
        Me.Label328.Text = "00:00:00"
        Me.Label329.AutoSize = True
        Me.Label329.BackColor = System.Drawing.Color.Transparent
        Me.Label329.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label329.ForeColor = System.Drawing.Color.Green
        Me.Label329.Location = New System.Drawing.Point(20, 47)
        Me.Label329.Name = "Label329"
        Me.Label329.Size = New System.Drawing.Size(20, 16)
        Me.Label329.TabIndex = 1
        Me.Label329.Text = "نام"
        Me.Label330.AutoSize = True
        Me.Label330.BackColor = System.Drawing.Color.Transparent
        Me.Label330.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label330.ForeColor = System.Drawing.Color.Blue
        Me.Label330.Location = New System.Drawing.Point(20, 32)
        Me.Label330.Name = "Label330"
        Me.Label330.Size = New System.Drawing.Size(52, 16)
        Me.Label330.TabIndex = 0
        Me.Label330.Text = "کد مشتری"
        Me.PictureBox323.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox323.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox323.Image = My.Resources.Resources.GH__1_
        Me.PictureBox323.Location = New System.Drawing.Point(66, 201)
        Me.PictureBox323.Name = "PictureBox323"
        Me.PictureBox323.Size = New System.Drawing.Size(24, 26)
        Me.PictureBox323.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox323.TabIndex = 102
        Me.PictureBox323.TabStop = False
        Me.PictureBox274.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox274.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox274.Image = CType(resources.GetObject("PictureBox274.Image"), System.Drawing.Image)
        Me.PictureBox274.Location = New System.Drawing.Point(6, 12)
        Me.PictureBox274.Name = "PictureBox274"
        Me.PictureBox274.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox274.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox274.TabIndex = 100
        Me.PictureBox274.TabStop = False
        Me.PictureBox236.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox236.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox236.Image = CType(resources.GetObject("PictureBox236.Image"), System.Drawing.Image)
        Me.PictureBox236.Location = New System.Drawing.Point(10, 175)
        Me.PictureBox236.Name = "PictureBox236"
        Me.PictureBox236.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox236.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox236.TabIndex = 99
        Me.PictureBox236.TabStop = False
        Me.PictureBox128.Image = CType(resources.GetObject("PictureBox128.Image"), System.Drawing.Image)
        Me.PictureBox128.Location = New System.Drawing.Point(94, 167)
        Me.PictureBox128.Name = "PictureBox128"
        Me.PictureBox128.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox128.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox128.TabIndex = 97
        Me.PictureBox128.TabStop = False
        Me.PictureBox128.Visible = False
        Me.PictureBox131.Image = CType(resources.GetObject("PictureBox131.Image"), System.Drawing.Image)
        Me.PictureBox131.Location = New System.Drawing.Point(94, 145)
        Me.PictureBox131.Name = "PictureBox131"
        Me.PictureBox131.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox131.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox131.TabIndex = 94
        Me.PictureBox131.TabStop = False
        Me.PictureBox131.Visible = False
        Me.PictureBox120.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox120.Image = CType(resources.GetObject("PictureBox120.Image"), System.Drawing.Image)
        Me.PictureBox120.Location = New System.Drawing.Point(107, 71)
        Me.PictureBox120.Name = "PictureBox120"
        Me.PictureBox120.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox120.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox120.TabIndex = 48
        Me.PictureBox120.TabStop = False
        Me.PictureBox121.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox121.Image = CType(resources.GetObject("PictureBox121.Image"), System.Drawing.Image)
        Me.PictureBox121.Location = New System.Drawing.Point(142, 30)
        Me.PictureBox121.Name = "PictureBox121"
        Me.PictureBox121.Size = New System.Drawing.Size(18, 18)
        Me.PictureBox121.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox121.TabIndex = 47
        Me.PictureBox121.TabStop = False
        Me.PictureBox33.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox33.Image = CType(resources.GetObject("PictureBox33.Image"), System.Drawing.Image)
        Me.PictureBox33.Location = New System.Drawing.Point(60, 118)
        Me.PictureBox33.Name = "PictureBox33"
        Me.PictureBox33.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox33.TabIndex = 14
        Me.PictureBox33.TabStop = False
        Me.GroupBox34.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox34.Controls.Add(Me.Label562)
        Me.GroupBox34.Controls.Add(Me.TextBox14)
        Me.GroupBox34.Controls.Add(Me.CheckBox54)
        Me.GroupBox34.Controls.Add(Me.Button34)
        Me.GroupBox34.Controls.Add(Me.Label331)
        Me.GroupBox34.Controls.Add(Me.Label303)
        Me.GroupBox34.Controls.Add(Me.Label332)
        Me.GroupBox34.Controls.Add(Me.CheckBox55)
        Me.GroupBox34.Controls.Add(Me.Label334)
        Me.GroupBox34.Controls.Add(Me.Label305)
        Me.GroupBox34.Controls.Add(Me.Label336)
        Me.GroupBox34.Controls.Add(Me.Label337)
        Me.GroupBox34.Controls.Add(Me.Label338)
        Me.GroupBox34.Controls.Add(Me.Label339)
        Me.GroupBox34.Controls.Add(Me.Label340)
        Me.GroupBox34.Controls.Add(Me.PictureBox322)
        Me.GroupBox34.Controls.Add(Me.PictureBox273)
        Me.GroupBox34.Controls.Add(Me.PictureBox235)
        Me.GroupBox34.Controls.Add(Me.PictureBox122)
        Me.GroupBox34.Controls.Add(Me.PictureBox125)
        Me.GroupBox34.Controls.Add(Me.PictureBox117)
        Me.GroupBox34.Controls.Add(Me.PictureBox118)
        Me.GroupBox34.Controls.Add(Me.PictureBox34)
        Me.GroupBox34.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox34.ForeColor = System.Drawing.Color.Black
        Me.GroupBox34.Location = New System.Drawing.Point(572, 2)
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.Size = New System.Drawing.Size(183, 232)
        Me.GroupBox34.TabIndex = 39
        Me.GroupBox34.TabStop = False
        Me.GroupBox34.Text = "کنسول شماره 27"
        Me.Label562.AutoSize = True
        Me.Label562.BackColor = System.Drawing.Color.Transparent
        Me.Label562.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label562.Location = New System.Drawing.Point(8, 118)
        Me.Label562.Name = "Label562"
        Me.Label562.Size = New System.Drawing.Size(14, 16)
        Me.Label562.TabIndex = 97
        Me.Label562.Text = "-"
        Me.TextBox14.Location = New System.Drawing.Point(32, -3)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(142, 23)
        Me.TextBox14.TabIndex = 95
        Me.TextBox14.Visible = False
        Me.CheckBox54.AutoSize = True
        Me.CheckBox54.Location = New System.Drawing.Point(123, 171)
        Me.CheckBox54.Name = "CheckBox54"
        Me.CheckBox54.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox54.TabIndex = 92
        Me.CheckBox54.UseVisualStyleBackColor = True
        Me.CheckBox54.Visible = False
        Me.Button34.Location = New System.Drawing.Point(104, 188)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(75, 39)
        Me.Button34.TabIndex = 12
        Me.Button34.Text = "شروع"
        Me.Button34.UseVisualStyleBackColor = True
        Me.Label331.AutoSize = True
        Me.Label331.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label331.Location = New System.Drawing.Point(5, 117)
        Me.Label331.Name = "Label331"
        Me.Label331.Size = New System.Drawing.Size(16, 16)
        Me.Label331.TabIndex = 11
        Me.Label331.Text = "0"
        Me.Label331.Visible = False
        Me.Label303.AutoSize = True
        Me.Label303.Location = New System.Drawing.Point(17, 167)
        Me.Label303.Name = "Label303"
        Me.Label303.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label303.Size = New System.Drawing.Size(16, 16)
        Me.Label303.TabIndex = 90
        Me.Label303.Text = "0"
        Me.Label303.Visible = False
        Me.Label332.AutoSize = True
        Me.Label332.BackColor = System.Drawing.Color.Transparent
        Me.Label332.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label332.Location = New System.Drawing.Point(123, 117)
        Me.Label332.Name = "Label332"
        Me.Label332.Size = New System.Drawing.Size(52, 16)
        Me.Label332.TabIndex = 10
        Me.Label332.Text = "کنسول"
        Me.CheckBox55.AutoSize = True
        Me.CheckBox55.Location = New System.Drawing.Point(123, 149)
        Me.CheckBox55.Name = "CheckBox55"
        Me.CheckBox55.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox55.TabIndex = 89
        Me.CheckBox55.UseVisualStyleBackColor = True
        Me.CheckBox55.Visible = False
        Me.Label334.AutoSize = True
        Me.Label334.BackColor = System.Drawing.Color.Transparent
        Me.Label334.Location = New System.Drawing.Point(5, 94)
        Me.Label334.Name = "Label334"
        Me.Label334.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label334.Size = New System.Drawing.Size(66, 16)
        Me.Label334.TabIndex = 8
        Me.Label334.Text = "00:00:00"
        Me.Label305.AutoSize = True
        Me.Label305.Location = New System.Drawing.Point(17, 145)
        Me.Label305.Name = "Label305"
        Me.Label305.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label305.Size = New System.Drawing.Size(16, 16)
        Me.Label305.TabIndex = 87
        Me.Label305.Text = "0"
        Me.Label305.Visible = False
        Me.Label336.AutoSize = True
        Me.Label336.BackColor = System.Drawing.Color.Transparent
        Me.Label336.Location = New System.Drawing.Point(139, 92)
        Me.Label336.Name = "Label336"
        Me.Label336.Size = New System.Drawing.Size(35, 16)
        Me.Label336.TabIndex = 6
        Me.Label336.Text = "مدت"
        Me.Label337.AutoSize = True
        Me.Label337.BackColor = System.Drawing.Color.Transparent
        Me.Label337.Location = New System.Drawing.Point(127, 67)
        Me.Label337.Name = "Label337"
        Me.Label337.Size = New System.Drawing.Size(45, 16)
        Me.Label337.TabIndex = 4
        Me.Label337.Text = "شروع"
        Me.Label338.AutoSize = True
        Me.Label338.BackColor = System.Drawing.Color.Transparent
        Me.Label338.Location = New System.Drawing.Point(5, 71)
        Me.Label338.Name = "Label338"
        Me.Label338.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label338.Size = New System.Drawing.Size(66, 16)
        Me.Label338.TabIndex = 2
        Me.Label338.Text = "00:00:00"
        Me.Label339.AutoSize = True
        Me.Label339.BackColor = System.Drawing.Color.Transparent
        Me.Label339.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label339.ForeColor = System.Drawing.Color.Green
        Me.Label339.Location = New System.Drawing.Point(20, 47)
        Me.Label339.Name = "Label339"
        Me.Label339.Size = New System.Drawing.Size(20, 16)
        Me.Label339.TabIndex = 1
        Me.Label339.Text = "نام"
        Me.Label340.AutoSize = True
        Me.Label340.BackColor = System.Drawing.Color.Transparent
        Me.Label340.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label340.ForeColor = System.Drawing.Color.Blue
        Me.Label340.Location = New System.Drawing.Point(22, 32)
        Me.Label340.Name = "Label340"
        Me.Label340.Size = New System.Drawing.Size(52, 16)
        Me.Label340.TabIndex = 0
        Me.Label340.Text = "کد مشتری"
        Me.PictureBox322.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox322.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox322.Image = My.Resources.Resources.GH__1_
        Me.PictureBox322.Location = New System.Drawing.Point(66, 201)
        Me.PictureBox322.Name = "PictureBox322"
        Me.PictureBox322.Size = New System.Drawing.Size(24, 26)
        Me.PictureBox322.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox322.TabIndex = 96
        Me.PictureBox322.TabStop = False
        Me.PictureBox273.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox273.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox273.Image = CType(resources.GetObject("PictureBox273.Image"), System.Drawing.Image)
        Me.PictureBox273.Location = New System.Drawing.Point(6, 12)
        Me.PictureBox273.Name = "PictureBox273"
        Me.PictureBox273.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox273.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox273.TabIndex = 94
        Me.PictureBox273.TabStop = False
        Me.PictureBox235.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox235.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox235.Image = CType(resources.GetObject("PictureBox235.Image"), System.Drawing.Image)
        Me.PictureBox235.Location = New System.Drawing.Point(10, 175)
        Me.PictureBox235.Name = "PictureBox235"
        Me.PictureBox235.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox235.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox235.TabIndex = 93
        Me.PictureBox235.TabStop = False
        Me.PictureBox122.Image = CType(resources.GetObject("PictureBox122.Image"), System.Drawing.Image)
        Me.PictureBox122.Location = New System.Drawing.Point(93, 167)
        Me.PictureBox122.Name = "PictureBox122"
        Me.PictureBox122.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox122.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox122.TabIndex = 91
        Me.PictureBox122.TabStop = False
        Me.PictureBox122.Visible = False
        Me.PictureBox125.Image = CType(resources.GetObject("PictureBox125.Image"), System.Drawing.Image)
        Me.PictureBox125.Location = New System.Drawing.Point(93, 145)
        Me.PictureBox125.Name = "PictureBox125"
        Me.PictureBox125.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox125.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox125.TabIndex = 88
        Me.PictureBox125.TabStop = False
        Me.PictureBox125.Visible = False
        Me.PictureBox117.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox117.Image = CType(resources.GetObject("PictureBox117.Image"), System.Drawing.Image)
        Me.PictureBox117.Location = New System.Drawing.Point(107, 71)
        Me.PictureBox117.Name = "PictureBox117"
        Me.PictureBox117.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox117.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox117.TabIndex = 48
        Me.PictureBox117.TabStop = False
        Me.PictureBox118.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox118.Image = CType(resources.GetObject("PictureBox118.Image"), System.Drawing.Image)
        Me.PictureBox118.Location = New System.Drawing.Point(142, 30)
        Me.PictureBox118.Name = "PictureBox118"
        Me.PictureBox118.Size = New System.Drawing.Size(18, 18)
        Me.PictureBox118.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox118.TabIndex = 47
        Me.PictureBox118.TabStop = False
        Me.PictureBox34.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox34.Image = CType(resources.GetObject("PictureBox34.Image"), System.Drawing.Image)
        Me.PictureBox34.Location = New System.Drawing.Point(60, 118)
        Me.PictureBox34.Name = "PictureBox34"
        Me.PictureBox34.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox34.TabIndex = 26
        Me.PictureBox34.TabStop = False
        Me.GroupBox35.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox35.Controls.Add(Me.Label561)
        Me.GroupBox35.Controls.Add(Me.TextBox13)
        Me.GroupBox35.Controls.Add(Me.CheckBox52)
        Me.GroupBox35.Controls.Add(Me.Label293)
        Me.GroupBox35.Controls.Add(Me.CheckBox53)
        Me.GroupBox35.Controls.Add(Me.Label295)
        Me.GroupBox35.Controls.Add(Me.Label341)
        Me.GroupBox35.Controls.Add(Me.Label342)
        Me.GroupBox35.Controls.Add(Me.Label344)
        Me.GroupBox35.Controls.Add(Me.Label346)
        Me.GroupBox35.Controls.Add(Me.Label347)
        Me.GroupBox35.Controls.Add(Me.Label348)
        Me.GroupBox35.Controls.Add(Me.Label349)
        Me.GroupBox35.Controls.Add(Me.Label350)
        Me.GroupBox35.Controls.Add(Me.Button35)
        Me.GroupBox35.Controls.Add(Me.PictureBox321)
        Me.GroupBox35.Controls.Add(Me.PictureBox272)
        Me.GroupBox35.Controls.Add(Me.PictureBox234)
        Me.GroupBox35.Controls.Add(Me.PictureBox116)
        Me.GroupBox35.Controls.Add(Me.PictureBox119)
        Me.GroupBox35.Controls.Add(Me.PictureBox114)
        Me.GroupBox35.Controls.Add(Me.PictureBox115)
        Me.GroupBox35.Controls.Add(Me.PictureBox35)
        Me.GroupBox35.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox35.ForeColor = System.Drawing.Color.Black
        Me.GroupBox35.Location = New System.Drawing.Point(760, 2)
        Me.GroupBox35.Name = "GroupBox35"
        Me.GroupBox35.Size = New System.Drawing.Size(183, 232)
        Me.GroupBox35.TabIndex = 38
        Me.GroupBox35.TabStop = False
        Me.GroupBox35.Text = "کنسول شماره 26"
        Me.Label561.AutoSize = True
        Me.Label561.BackColor = System.Drawing.Color.Transparent
        Me.Label561.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label561.Location = New System.Drawing.Point(8, 118)
        Me.Label561.Name = "Label561"
        Me.Label561.Size = New System.Drawing.Size(14, 16)
        Me.Label561.TabIndex = 91
        Me.Label561.Text = "-"
        Me.TextBox13.Location = New System.Drawing.Point(32, -3)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(142, 23)
        Me.TextBox13.TabIndex = 89
        Me.TextBox13.Visible = False
        Me.CheckBox52.AutoSize = True
        Me.CheckBox52.Location = New System.Drawing.Point(124, 171)
        Me.CheckBox52.Name = "CheckBox52"
        Me.CheckBox52.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox52.TabIndex = 86
        Me.CheckBox52.UseVisualStyleBackColor = True
        Me.CheckBox52.Visible = False
        Me.Label293.AutoSize = True
        Me.Label293.Location = New System.Drawing.Point(18, 167)
        Me.Label293.Name = "Label293"
        Me.Label293.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label293.Size = New System.Drawing.Size(16, 16)
        Me.Label293.TabIndex = 84
        Me.Label293.Text = "0"
        Me.Label293.Visible = False
        Me.CheckBox53.AutoSize = True
        Me.CheckBox53.Location = New System.Drawing.Point(124, 149)
        Me.CheckBox53.Name = "CheckBox53"
        Me.CheckBox53.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox53.TabIndex = 83
        Me.CheckBox53.UseVisualStyleBackColor = True
        Me.CheckBox53.Visible = False
        Me.Label295.AutoSize = True
        Me.Label295.Location = New System.Drawing.Point(18, 145)
        Me.Label295.Name = "Label295"
        Me.Label295.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label295.Size = New System.Drawing.Size(16, 16)
        Me.Label295.TabIndex = 81
        Me.Label295.Text = "0"
        Me.Label295.Visible = False
        Me.Label341.AutoSize = True
        Me.Label341.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label341.Location = New System.Drawing.Point(5, 117)
        Me.Label341.Name = "Label341"
        Me.Label341.Size = New System.Drawing.Size(16, 16)
        Me.Label341.TabIndex = 24
        Me.Label341.Text = "0"
        Me.Label341.Visible = False
        Me.Label342.AutoSize = True
        Me.Label342.BackColor = System.Drawing.Color.Transparent
        Me.Label342.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label342.Location = New System.Drawing.Point(123, 117)
        Me.Label342.Name = "Label342"
        Me.Label342.Size = New System.Drawing.Size(52, 16)
        Me.Label342.TabIndex = 23
        Me.Label342.Text = "کنسول"
        Me.Label344.AutoSize = True
        Me.Label344.BackColor = System.Drawing.Color.Transparent
        Me.Label344.Location = New System.Drawing.Point(5, 94)
        Me.Label344.Name = "Label344"
        Me.Label344.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label344.Size = New System.Drawing.Size(66, 16)
        Me.Label344.TabIndex = 21
        Me.Label344.Text = "00:00:00"
        Me.Label346.AutoSize = True
        Me.Label346.BackColor = System.Drawing.Color.Transparent
        Me.Label346.Location = New System.Drawing.Point(139, 92)
        Me.Label346.Name = "Label346"
        Me.Label346.Size = New System.Drawing.Size(35, 16)
        Me.Label346.TabIndex = 19
        Me.Label346.Text = "مدت"
        Me.Label347.AutoSize = True
        Me.Label347.BackColor = System.Drawing.Color.Transparent
        Me.Label347.Location = New System.Drawing.Point(127, 67)
        Me.Label347.Name = "Label347"
        Me.Label347.Size = New System.Drawing.Size(45, 16)
        Me.Label347.TabIndex = 17
        Me.Label347.Text = "شروع"
        Me.Label348.AutoSize = True
        Me.Label348.BackColor = System.Drawing.Color.Transparent
        Me.Label348.Location = New System.Drawing.Point(5, 71)
        Me.Label348.Name = "Label348"
        Me.Label348.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label348.Size = New System.Drawing.Size(66, 16)
        Me.Label348.TabIndex = 15
        Me.Label348.Text = "00:00:00"
        Me.Label349.AutoSize = True
        Me.Label349.BackColor = System.Drawing.Color.Transparent
        Me.Label349.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label349.ForeColor = System.Drawing.Color.Green
        Me.Label349.Location = New System.Drawing.Point(20, 47)
        Me.Label349.Name = "Label349"
        Me.Label349.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label349.Size = New System.Drawing.Size(20, 16)
        Me.Label349.TabIndex = 14
        Me.Label349.Text = "نام"
        Me.Label349.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label350.AutoSize = True
        Me.Label350.BackColor = System.Drawing.Color.Transparent
        Me.Label350.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label350.ForeColor = System.Drawing.Color.Blue
        Me.Label350.Location = New System.Drawing.Point(22, 32)
        Me.Label350.Name = "Label350"
        Me.Label350.Size = New System.Drawing.Size(52, 16)
        Me.Label350.TabIndex = 13
        Me.Label350.Text = "کد مشتری"
        Me.Label350.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Button35.Location = New System.Drawing.Point(104, 188)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(75, 39)
        Me.Button35.TabIndex = 12
        Me.Button35.Text = "شروع"
        Me.Button35.UseVisualStyleBackColor = True
        Me.PictureBox321.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox321.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox321.Image = My.Resources.Resources.GH__1_
        Me.PictureBox321.Location = New System.Drawing.Point(66, 201)
        Me.PictureBox321.Name = "PictureBox321"
        Me.PictureBox321.Size = New System.Drawing.Size(24, 26)
        Me.PictureBox321.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox321.TabIndex = 90
        Me.PictureBox321.TabStop = False
        Me.PictureBox272.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox272.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox272.Image = CType(resources.GetObject("PictureBox272.Image"), System.Drawing.Image)
        Me.PictureBox272.Location = New System.Drawing.Point(6, 12)
        Me.PictureBox272.Name = "PictureBox272"
        Me.PictureBox272.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox272.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox272.TabIndex = 88
        Me.PictureBox272.TabStop = False
        Me.PictureBox234.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox234.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox234.Image = CType(resources.GetObject("PictureBox234.Image"), System.Drawing.Image)
        Me.PictureBox234.Location = New System.Drawing.Point(10, 175)
        Me.PictureBox234.Name = "PictureBox234"
        Me.PictureBox234.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox234.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox234.TabIndex = 87
        Me.PictureBox234.TabStop = False
        Me.PictureBox116.Image = CType(resources.GetObject("PictureBox116.Image"), System.Drawing.Image)
        Me.PictureBox116.Location = New System.Drawing.Point(94, 167)
        Me.PictureBox116.Name = "PictureBox116"
        Me.PictureBox116.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox116.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox116.TabIndex = 85
        Me.PictureBox116.TabStop = False
        Me.PictureBox116.Visible = False
        Me.PictureBox119.Image = CType(resources.GetObject("PictureBox119.Image"), System.Drawing.Image)
        Me.PictureBox119.Location = New System.Drawing.Point(94, 145)
        Me.PictureBox119.Name = "PictureBox119"
        Me.PictureBox119.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox119.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox119.TabIndex = 82
        Me.PictureBox119.TabStop = False
        Me.PictureBox119.Visible = False
        Me.PictureBox114.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox114.Image = CType(resources.GetObject("PictureBox114.Image"), System.Drawing.Image)
        Me.PictureBox114.Location = New System.Drawing.Point(107, 71)
        Me.PictureBox114.Name = "PictureBox114"
        Me.PictureBox114.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox114.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox114.TabIndex = 48
        Me.PictureBox114.TabStop = False
        Me.PictureBox115.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox115.Image = CType(resources.GetObject("PictureBox115.Image"), System.Drawing.Image)
        Me.PictureBox115.Location = New System.Drawing.Point(142, 30)
        Me.PictureBox115.Name = "PictureBox115"
        Me.PictureBox115.Size = New System.Drawing.Size(18, 18)
        Me.PictureBox115.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox115.TabIndex = 47
        Me.PictureBox115.TabStop = False
        Me.PictureBox35.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox35.Image = CType(resources.GetObject("PictureBox35.Image"), System.Drawing.Image)
        Me.PictureBox35.Location = New System.Drawing.Point(60, 118)
        Me.PictureBox35.Name = "PictureBox35"
        Me.PictureBox35.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox35.TabIndex = 25
        Me.PictureBox35.TabStop = False
        Me.GroupBox36.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox36.Controls.Add(Me.Label560)
        Me.GroupBox36.Controls.Add(Me.TextBox12)
        Me.GroupBox36.Controls.Add(Me.CheckBox50)
        Me.GroupBox36.Controls.Add(Me.Label279)
        Me.GroupBox36.Controls.Add(Me.CheckBox51)
        Me.GroupBox36.Controls.Add(Me.Label281)
        Me.GroupBox36.Controls.Add(Me.Button36)
        Me.GroupBox36.Controls.Add(Me.Label351)
        Me.GroupBox36.Controls.Add(Me.Label352)
        Me.GroupBox36.Controls.Add(Me.Label354)
        Me.GroupBox36.Controls.Add(Me.Label356)
        Me.GroupBox36.Controls.Add(Me.Label357)
        Me.GroupBox36.Controls.Add(Me.Label358)
        Me.GroupBox36.Controls.Add(Me.Label359)
        Me.GroupBox36.Controls.Add(Me.Label360)
        Me.GroupBox36.Controls.Add(Me.PictureBox320)
        Me.GroupBox36.Controls.Add(Me.PictureBox271)
        Me.GroupBox36.Controls.Add(Me.PictureBox233)
        Me.GroupBox36.Controls.Add(Me.PictureBox110)
        Me.GroupBox36.Controls.Add(Me.PictureBox113)
        Me.GroupBox36.Controls.Add(Me.PictureBox111)
        Me.GroupBox36.Controls.Add(Me.PictureBox112)
        Me.GroupBox36.Controls.Add(Me.PictureBox36)
        Me.GroupBox36.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox36.ForeColor = System.Drawing.Color.Black
        Me.GroupBox36.Location = New System.Drawing.Point(946, 2)
        Me.GroupBox36.Name = "GroupBox36"
        Me.GroupBox36.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox36.Size = New System.Drawing.Size(183, 232)
        Me.GroupBox36.TabIndex = 37
        Me.GroupBox36.TabStop = False
        Me.GroupBox36.Text = "کنسول شماره 25"
        Me.Label560.AutoSize = True
        Me.Label560.BackColor = System.Drawing.Color.Transparent
        Me.Label560.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label560.Location = New System.Drawing.Point(8, 118)
        Me.Label560.Name = "Label560"
        Me.Label560.Size = New System.Drawing.Size(14, 16)
        Me.Label560.TabIndex = 92
        Me.Label560.Text = "-"
        Me.TextBox12.Location = New System.Drawing.Point(30, 0)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(142, 23)
        Me.TextBox12.TabIndex = 90
        Me.TextBox12.Visible = False
        Me.CheckBox50.AutoSize = True
        Me.CheckBox50.Location = New System.Drawing.Point(124, 171)
        Me.CheckBox50.Name = "CheckBox50"
        Me.CheckBox50.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox50.TabIndex = 86
        Me.CheckBox50.UseVisualStyleBackColor = True
        Me.CheckBox50.Visible = False
        Me.Label279.AutoSize = True
        Me.Label279.Location = New System.Drawing.Point(18, 167)
        Me.Label279.Name = "Label279"
        Me.Label279.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label279.Size = New System.Drawing.Size(16, 16)
        Me.Label279.TabIndex = 84
        Me.Label279.Text = "0"
        Me.Label279.Visible = False
        Me.CheckBox51.AutoSize = True
        Me.CheckBox51.Location = New System.Drawing.Point(124, 149)
        Me.CheckBox51.Name = "CheckBox51"
        Me.CheckBox51.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox51.TabIndex = 83
        Me.CheckBox51.UseVisualStyleBackColor = True
        Me.CheckBox51.Visible = False
        Me.Label281.AutoSize = True
        Me.Label281.Location = New System.Drawing.Point(18, 145)
        Me.Label281.Name = "Label281"
        Me.Label281.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label281.Size = New System.Drawing.Size(16, 16)
        Me.Label281.TabIndex = 81
        Me.Label281.Text = "0"
        Me.Label281.Visible = False
        Me.Button36.Location = New System.Drawing.Point(104, 188)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(75, 39)
        Me.Button36.TabIndex = 12
        Me.Button36.Text = "شروع"
        Me.Button36.UseVisualStyleBackColor = True
        Me.Label351.AutoSize = True
        Me.Label351.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label351.Location = New System.Drawing.Point(5, 117)
        Me.Label351.Name = "Label351"
        Me.Label351.Size = New System.Drawing.Size(16, 16)
        Me.Label351.TabIndex = 11
        Me.Label351.Text = "0"
        Me.Label351.Visible = False
        Me.Label352.AutoSize = True
        Me.Label352.BackColor = System.Drawing.Color.Transparent
        Me.Label352.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label352.Location = New System.Drawing.Point(123, 117)
        Me.Label352.Name = "Label352"
        Me.Label352.Size = New System.Drawing.Size(52, 16)
        Me.Label352.TabIndex = 10
        Me.Label352.Text = "کنسول"
        Me.Label354.AutoSize = True
        Me.Label354.BackColor = System.Drawing.Color.Transparent
        Me.Label354.Location = New System.Drawing.Point(5, 94)
        Me.Label354.Name = "Label354"
        Me.Label354.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label354.Size = New System.Drawing.Size(66, 16)
        Me.Label354.TabIndex = 8
        Me.Label354.Text = "00:00:00"
        Me.Label356.AutoSize = True
        Me.Label356.BackColor = System.Drawing.Color.Transparent
        Me.Label356.Location = New System.Drawing.Point(139, 92)
        Me.Label356.Name = "Label356"
        Me.Label356.Size = New System.Drawing.Size(35, 16)
        Me.Label356.TabIndex = 6
        Me.Label356.Text = "مدت"
        Me.Label357.AutoSize = True
        Me.Label357.BackColor = System.Drawing.Color.Transparent
        Me.Label357.Location = New System.Drawing.Point(127, 67)
        Me.Label357.Name = "Label357"
        Me.Label357.Size = New System.Drawing.Size(45, 16)
        Me.Label357.TabIndex = 4
        Me.Label357.Text = "شروع"
        Me.Label358.AutoSize = True
        Me.Label358.BackColor = System.Drawing.Color.Transparent
        Me.Label358.Location = New System.Drawing.Point(5, 71)
        Me.Label358.Name = "Label358"
        Me.Label358.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label358.Size = New System.Drawing.Size(66, 16)
        Me.Label358.TabIndex = 2
        Me.Label358.Text = "00:00:00"
        Me.Label359.AutoSize = True
        Me.Label359.BackColor = System.Drawing.Color.Transparent
        Me.Label359.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label359.ForeColor = System.Drawing.Color.Green
        Me.Label359.Location = New System.Drawing.Point(20, 47)
        Me.Label359.Name = "Label359"
        Me.Label359.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label359.Size = New System.Drawing.Size(20, 16)
        Me.Label359.TabIndex = 1
        Me.Label359.Text = "نام"
        Me.Label359.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label360.AutoSize = True
        Me.Label360.BackColor = System.Drawing.Color.Transparent
        Me.Label360.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label360.ForeColor = System.Drawing.Color.Blue
        Me.Label360.Location = New System.Drawing.Point(20, 30)
        Me.Label360.Name = "Label360"
        Me.Label360.Size = New System.Drawing.Size(52, 16)
        Me.Label360.TabIndex = 0
        Me.Label360.Text = "کد مشتری"
        Me.Label360.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PictureBox320.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox320.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox320.Image = My.Resources.Resources.GH__1_
        Me.PictureBox320.Location = New System.Drawing.Point(66, 201)
        Me.PictureBox320.Name = "PictureBox320"
        Me.PictureBox320.Size = New System.Drawing.Size(24, 26)
        Me.PictureBox320.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox320.TabIndex = 91
        Me.PictureBox320.TabStop = False
        Me.PictureBox271.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox271.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox271.Image = CType(resources.GetObject("PictureBox271.Image"), System.Drawing.Image)
        Me.PictureBox271.Location = New System.Drawing.Point(6, 12)
        Me.PictureBox271.Name = "PictureBox271"
        Me.PictureBox271.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox271.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox271.TabIndex = 88
        Me.PictureBox271.TabStop = False
        Me.PictureBox233.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox233.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox233.Image = CType(resources.GetObject("PictureBox233.Image"), System.Drawing.Image)
        Me.PictureBox233.Location = New System.Drawing.Point(10, 175)
        Me.PictureBox233.Name = "PictureBox233"
        Me.PictureBox233.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox233.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox233.TabIndex = 87
        Me.PictureBox233.TabStop = False
        Me.PictureBox110.Image = CType(resources.GetObject("PictureBox110.Image"), System.Drawing.Image)
        Me.PictureBox110.Location = New System.Drawing.Point(94, 167)
        Me.PictureBox110.Name = "PictureBox110"
        Me.PictureBox110.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox110.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox110.TabIndex = 85
        Me.PictureBox110.TabStop = False
        Me.PictureBox110.Visible = False
        Me.PictureBox113.Image = CType(resources.GetObject("PictureBox113.Image"), System.Drawing.Image)
        Me.PictureBox113.Location = New System.Drawing.Point(94, 145)
        Me.PictureBox113.Name = "PictureBox113"
        Me.PictureBox113.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox113.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox113.TabIndex = 82
        Me.PictureBox113.TabStop = False
        Me.PictureBox113.Visible = False
        Me.PictureBox111.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox111.Image = CType(resources.GetObject("PictureBox111.Image"), System.Drawing.Image)
        Me.PictureBox111.Location = New System.Drawing.Point(107, 71)
        Me.PictureBox111.Name = "PictureBox111"
        Me.PictureBox111.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox111.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox111.TabIndex = 48
        Me.PictureBox111.TabStop = False
        Me.PictureBox112.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox112.Image = CType(resources.GetObject("PictureBox112.Image"), System.Drawing.Image)
        Me.PictureBox112.Location = New System.Drawing.Point(142, 30)
        Me.PictureBox112.Name = "PictureBox112"
        Me.PictureBox112.Size = New System.Drawing.Size(18, 18)
        Me.PictureBox112.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox112.TabIndex = 47
        Me.PictureBox112.TabStop = False
        Me.PictureBox36.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox36.Image = CType(resources.GetObject("PictureBox36.Image"), System.Drawing.Image)
        Me.PictureBox36.Location = New System.Drawing.Point(60, 118)
        Me.PictureBox36.Name = "PictureBox36"
        Me.PictureBox36.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox36.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox36.TabIndex = 13
        Me.PictureBox36.TabStop = False
        Me.PictureBox360.Image = My.Resources.Resources.wave1
        Me.PictureBox360.Location = New System.Drawing.Point(-1, 235)
        Me.PictureBox360.Name = "PictureBox360"
        Me.PictureBox360.Size = New System.Drawing.Size(748, 37)
        Me.PictureBox360.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox360.TabIndex = 85
        Me.PictureBox360.TabStop = False
        Me.TabPage3.BackColor = System.Drawing.Color.LightGray
        Me.TabPage3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage3.Controls.Add(Me.PictureBox162)
        Me.TabPage3.Controls.Add(Me.GroupBox37)
        Me.TabPage3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TabPage3.Location = New System.Drawing.Point(4, 28)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(1142, 508)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "افزودن مشتری جدید"
        Me.PictureBox162.Image = CType(resources.GetObject("PictureBox162.Image"), System.Drawing.Image)
        Me.PictureBox162.Location = New System.Drawing.Point(25, 113)
        Me.PictureBox162.Name = "PictureBox162"
        Me.PictureBox162.Size = New System.Drawing.Size(256, 256)
        Me.PictureBox162.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox162.TabIndex = 1
        Me.PictureBox162.TabStop = False
        Me.GroupBox37.Controls.Add(Me.ComboBox3)
        Me.GroupBox37.Controls.Add(Me.Label423)
        Me.GroupBox37.Controls.Add(Me.Button41)
        Me.GroupBox37.Controls.Add(Me.CheckBox1)
        Me.GroupBox37.Controls.Add(Me.Label365)
        Me.GroupBox37.Controls.Add(Me.Label364)
        Me.GroupBox37.Controls.Add(Me.Label361)
        Me.GroupBox37.Controls.Add(Me.Label362)
        Me.GroupBox37.Controls.Add(Me.Label363)
        Me.GroupBox37.Controls.Add(Me.TextBox4)
        Me.GroupBox37.Controls.Add(Me.TextBox3)
        Me.GroupBox37.Controls.Add(Me.TextBox2)
        Me.GroupBox37.Controls.Add(Me.Button37)
        Me.GroupBox37.Controls.Add(Me.PictureBox201)
        Me.GroupBox37.Controls.Add(Me.PictureBox146)
        Me.GroupBox37.Controls.Add(Me.PictureBox202)
        Me.GroupBox37.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox37.Location = New System.Drawing.Point(298, 28)
        Me.GroupBox37.Name = "GroupBox37"
        Me.GroupBox37.Size = New System.Drawing.Size(814, 422)
        Me.GroupBox37.TabIndex = 0
        Me.GroupBox37.TabStop = False
        Me.GroupBox37.Text = "ورود مشخصات مشتری"
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(464, 193)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(192, 24)
        Me.ComboBox3.TabIndex = 22
        Me.Label423.AutoSize = True
        Me.Label423.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label423.Location = New System.Drawing.Point(714, 193)
        Me.Label423.Name = "Label423"
        Me.Label423.Size = New System.Drawing.Size(44, 16)
        Me.Label423.TabIndex = 21
        Me.Label423.Text = "معرف"
        Me.Button41.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button41.Location = New System.Drawing.Point(512, 262)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(105, 36)
        Me.Button41.TabIndex = 18
        Me.Button41.Text = "افزودن تصویر"
        Me.Button41.UseVisualStyleBackColor = True
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CheckBox1.ForeColor = System.Drawing.Color.Red
        Me.CheckBox1.Location = New System.Drawing.Point(598, 230)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(53, 20)
        Me.CheckBox1.TabIndex = 16
        Me.CheckBox1.Text = "ویژه"
        Me.CheckBox1.UseVisualStyleBackColor = True
        Me.Label365.AutoSize = True
        Me.Label365.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label365.ForeColor = System.Drawing.Color.Green
        Me.Label365.Location = New System.Drawing.Point(617, 75)
        Me.Label365.Name = "Label365"
        Me.Label365.Size = New System.Drawing.Size(32, 16)
        Me.Label365.TabIndex = 15
        Me.Label365.Text = "100"
        Me.Label364.AutoSize = True
        Me.Label364.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label364.Location = New System.Drawing.Point(729, 75)
        Me.Label364.Name = "Label364"
        Me.Label364.Size = New System.Drawing.Size(22, 16)
        Me.Label364.TabIndex = 14
        Me.Label364.Text = "کد"
        Me.Label361.AutoSize = True
        Me.Label361.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label361.Location = New System.Drawing.Point(684, 164)
        Me.Label361.Name = "Label361"
        Me.Label361.Size = New System.Drawing.Size(80, 16)
        Me.Label361.TabIndex = 12
        Me.Label361.Text = "شماره تلفن"
        Me.Label362.AutoSize = True
        Me.Label362.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label362.Location = New System.Drawing.Point(679, 135)
        Me.Label362.Name = "Label362"
        Me.Label362.Size = New System.Drawing.Size(86, 16)
        Me.Label362.TabIndex = 11
        Me.Label362.Text = "نام خانوادگی"
        Me.Label363.AutoSize = True
        Me.Label363.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label363.Location = New System.Drawing.Point(729, 108)
        Me.Label363.Name = "Label363"
        Me.Label363.Size = New System.Drawing.Size(25, 16)
        Me.Label363.TabIndex = 10
        Me.Label363.Text = "نام"
        Me.TextBox4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(464, 162)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(192, 23)
        Me.TextBox4.TabIndex = 9
        Me.TextBox3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(464, 135)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(192, 23)
        Me.TextBox3.TabIndex = 8
        Me.TextBox2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(464, 108)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(192, 23)
        Me.TextBox2.TabIndex = 7
        Me.Button37.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button37.ForeColor = System.Drawing.Color.Blue
        Me.Button37.Image = My.Resources.Resources._002_10
        Me.Button37.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button37.Location = New System.Drawing.Point(464, 358)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(196, 47)
        Me.Button37.TabIndex = 13
        Me.Button37.Text = "ثبت"
        Me.Button37.UseVisualStyleBackColor = True
        Me.PictureBox201.Location = New System.Drawing.Point(76, 101)
        Me.PictureBox201.Name = "PictureBox201"
        Me.PictureBox201.Size = New System.Drawing.Size(333, 240)
        Me.PictureBox201.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox201.TabIndex = 17
        Me.PictureBox201.TabStop = False
        Me.PictureBox146.Image = CType(resources.GetObject("PictureBox146.Image"), System.Drawing.Image)
        Me.PictureBox146.Location = New System.Drawing.Point(467, 73)
        Me.PictureBox146.Name = "PictureBox146"
        Me.PictureBox146.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox146.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox146.TabIndex = 1
        Me.PictureBox146.TabStop = False
        Me.PictureBox202.Image = CType(resources.GetObject("PictureBox202.Image"), System.Drawing.Image)
        Me.PictureBox202.Location = New System.Drawing.Point(44, 65)
        Me.PictureBox202.Name = "PictureBox202"
        Me.PictureBox202.Size = New System.Drawing.Size(402, 313)
        Me.PictureBox202.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox202.TabIndex = 19
        Me.PictureBox202.TabStop = False
        Me.TabPage4.BackColor = System.Drawing.Color.LightGray
        Me.TabPage4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage4.Controls.Add(Me.Panel2)
        Me.TabPage4.Controls.Add(Me.GroupBox41)
        Me.TabPage4.Controls.Add(Me.GroupBox40)
        Me.TabPage4.Controls.Add(Me.GroupBox53)
        Me.TabPage4.Controls.Add(Me.GroupBox46)
        Me.TabPage4.Controls.Add(Me.GroupBox38)
        Me.TabPage4.Controls.Add(Me.Button42)
        Me.TabPage4.Controls.Add(Me.GroupBox39)
        Me.TabPage4.Controls.Add(Me.PictureBox152)
        Me.TabPage4.Controls.Add(Me.PictureBox203)
        Me.TabPage4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TabPage4.Location = New System.Drawing.Point(4, 28)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(1142, 508)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "حساب مشتریان"
        Me.Panel2.Location = New System.Drawing.Point(6, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1129, 498)
        Me.Panel2.TabIndex = 85
        Me.GroupBox41.Controls.Add(Me.ListBox2)
        Me.GroupBox41.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox41.Location = New System.Drawing.Point(453, 193)
        Me.GroupBox41.Name = "GroupBox41"
        Me.GroupBox41.Size = New System.Drawing.Size(686, 292)
        Me.GroupBox41.TabIndex = 3
        Me.GroupBox41.TabStop = False
        Me.GroupBox41.Text = "گزارش بدهکاری"
        Me.ListBox2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ListBox2.ForeColor = System.Drawing.Color.Green
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.HorizontalScrollbar = True
        Me.ListBox2.ItemHeight = 16
        Me.ListBox2.Location = New System.Drawing.Point(12, 35)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox2.Size = New System.Drawing.Size(668, 244)
        Me.ListBox2.TabIndex = 0
        Me.GroupBox40.Controls.Add(Me.PictureBox151)
        Me.GroupBox40.Controls.Add(Me.ListBox1)
        Me.GroupBox40.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox40.Location = New System.Drawing.Point(8, 9)
        Me.GroupBox40.Name = "GroupBox40"
        Me.GroupBox40.Size = New System.Drawing.Size(403, 178)
        Me.GroupBox40.TabIndex = 2
        Me.GroupBox40.TabStop = False
        Me.GroupBox40.Text = "گزارش پرداخت ها"
        Me.PictureBox151.Image = CType(resources.GetObject("PictureBox151.Image"), System.Drawing.Image)
        Me.PictureBox151.Location = New System.Drawing.Point(6, 19)
        Me.PictureBox151.Name = "PictureBox151"
        Me.PictureBox151.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox151.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox151.TabIndex = 4
        Me.PictureBox151.TabStop = False
        Me.ListBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.ForeColor = System.Drawing.Color.Green
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 16
        Me.ListBox1.Location = New System.Drawing.Point(6, 54)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox1.Size = New System.Drawing.Size(387, 116)
        Me.ListBox1.TabIndex = 3
        Me.GroupBox53.Controls.Add(Me.GroupBox58)
        Me.GroupBox53.Controls.Add(Me.Label433)
        Me.GroupBox53.Controls.Add(Me.Label435)
        Me.GroupBox53.Controls.Add(Me.Button50)
        Me.GroupBox53.Controls.Add(Me.Label434)
        Me.GroupBox53.Controls.Add(Me.TextBox27)
        Me.GroupBox53.Controls.Add(Me.PictureBox149)
        Me.GroupBox53.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox53.Location = New System.Drawing.Point(710, 9)
        Me.GroupBox53.Name = "GroupBox53"
        Me.GroupBox53.Size = New System.Drawing.Size(143, 178)
        Me.GroupBox53.TabIndex = 23
        Me.GroupBox53.TabStop = False
        Me.GroupBox53.Text = "شارژ کیف پول"
        Me.GroupBox58.Controls.Add(Me.Label441)
        Me.GroupBox58.Controls.Add(Me.Label442)
        Me.GroupBox58.Controls.Add(Me.PictureBox293)
        Me.GroupBox58.Location = New System.Drawing.Point(-1, 16)
        Me.GroupBox58.Name = "GroupBox58"
        Me.GroupBox58.Size = New System.Drawing.Size(143, 162)
        Me.GroupBox58.TabIndex = 84
        Me.GroupBox58.TabStop = False
        Me.GroupBox58.Visible = False
        Me.Label441.AutoSize = True
        Me.Label441.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label441.Location = New System.Drawing.Point(59, 79)
        Me.Label441.Name = "Label441"
        Me.Label441.Size = New System.Drawing.Size(76, 13)
        Me.Label441.TabIndex = 85
        Me.Label441.Text = "کاربر گرامی :"
        Me.Label442.AutoSize = True
        Me.Label442.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label442.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label442.Location = New System.Drawing.Point(11, 106)
        Me.Label442.Name = "Label442"
        Me.Label442.Size = New System.Drawing.Size(121, 33)
        Me.Label442.TabIndex = 0
        Me.Label442.Text = "امکان استفاده از این قسمت" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " فقط در نسخه (پیشرفته) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " موجود است"
        Me.PictureBox293.Image = My.Resources.Resources._001_50
        Me.PictureBox293.Location = New System.Drawing.Point(93, 32)
        Me.PictureBox293.Name = "PictureBox293"
        Me.PictureBox293.Size = New System.Drawing.Size(33, 38)
        Me.PictureBox293.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox293.TabIndex = 84
        Me.PictureBox293.TabStop = False
        Me.Label433.AutoSize = True
        Me.Label433.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label433.ForeColor = System.Drawing.Color.Green
        Me.Label433.Location = New System.Drawing.Point(61, 158)
        Me.Label433.Name = "Label433"
        Me.Label433.Size = New System.Drawing.Size(80, 13)
        Me.Label433.TabIndex = 0
        Me.Label433.Text = "مانده کیف پول"
        Me.Label435.AutoSize = True
        Me.Label435.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label435.ForeColor = System.Drawing.Color.Green
        Me.Label435.Location = New System.Drawing.Point(6, 156)
        Me.Label435.Name = "Label435"
        Me.Label435.Size = New System.Drawing.Size(16, 18)
        Me.Label435.TabIndex = 4
        Me.Label435.Text = "0"
        Me.Button50.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button50.ForeColor = System.Drawing.Color.Blue
        Me.Button50.Location = New System.Drawing.Point(55, 92)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(79, 32)
        Me.Button50.TabIndex = 3
        Me.Button50.Text = "شارژ"
        Me.Button50.UseVisualStyleBackColor = True
        Me.Label434.AutoSize = True
        Me.Label434.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label434.Location = New System.Drawing.Point(59, 31)
        Me.Label434.Name = "Label434"
        Me.Label434.Size = New System.Drawing.Size(84, 16)
        Me.Label434.TabIndex = 2
        Me.Label434.Text = "مبلغ (تومان)"
        Me.TextBox27.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox27.Location = New System.Drawing.Point(6, 56)
        Me.TextBox27.MaxLength = 7
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox27.Size = New System.Drawing.Size(128, 29)
        Me.TextBox27.TabIndex = 1
        Me.TextBox27.Text = "0"
        Me.PictureBox149.Image = My.Resources.Resources.wallet
        Me.PictureBox149.Location = New System.Drawing.Point(6, 92)
        Me.PictureBox149.Name = "PictureBox149"
        Me.PictureBox149.Size = New System.Drawing.Size(40, 50)
        Me.PictureBox149.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox149.TabIndex = 7
    End Sub

End Class
