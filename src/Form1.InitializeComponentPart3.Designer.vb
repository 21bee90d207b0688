Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Label83.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label83.ForeColor = System.Drawing.Color.Green
        Me.Label83.Location = New System.Drawing.Point(15, 56)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(20, 16)
        Me.Label83.TabIndex = 1
        Me.Label83.Text = "نام"
        Me.Label84.AutoSize = True
        Me.Label84.BackColor = System.Drawing.Color.Transparent
        Me.Label84.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label84.ForeColor = System.Drawing.Color.Blue
        Me.Label84.Location = New System.Drawing.Point(15, 35)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(52, 16)
        Me.Label84.TabIndex = 0
        Me.Label84.Text = "کد مشتری"
        Me.PictureBox12.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox12.Image = CType(resources.GetObject("PictureBox12.Image"), System.Drawing.Image)
        Me.PictureBox12.Location = New System.Drawing.Point(60, 122)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox12.TabIndex = 22
        Me.PictureBox12.TabStop = False
        Me.GroupBox11.BackColor = System.Drawing.Color.DarkGray
        Me.GroupBox11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox11.Controls.Add(Me.Label546)
        Me.GroupBox11.Controls.Add(Me.PictureBox306)
        Me.GroupBox11.Controls.Add(Me.PictureBox257)
        Me.GroupBox11.Controls.Add(Me.PictureBox216)
        Me.GroupBox11.Controls.Add(Me.CheckBox22)
        Me.GroupBox11.Controls.Add(Me.PictureBox60)
        Me.GroupBox11.Controls.Add(Me.PictureBox173)
        Me.GroupBox11.Controls.Add(Me.PictureBox48)
        Me.GroupBox11.Controls.Add(Me.Label139)
        Me.GroupBox11.Controls.Add(Me.CheckBox23)
        Me.GroupBox11.Controls.Add(Me.Button8)
        Me.GroupBox11.Controls.Add(Me.PictureBox174)
        Me.GroupBox11.Controls.Add(Me.Label147)
        Me.GroupBox11.Controls.Add(Me.Label85)
        Me.GroupBox11.Controls.Add(Me.Label86)
        Me.GroupBox11.Controls.Add(Me.Label88)
        Me.GroupBox11.Controls.Add(Me.Label90)
        Me.GroupBox11.Controls.Add(Me.Label92)
        Me.GroupBox11.Controls.Add(Me.Label94)
        Me.GroupBox11.Controls.Add(Me.Label95)
        Me.GroupBox11.Controls.Add(Me.Label96)
        Me.GroupBox11.Controls.Add(Me.PictureBox11)
        Me.GroupBox11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox11.ForeColor = System.Drawing.Color.Black
        Me.GroupBox11.Location = New System.Drawing.Point(195, 274)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(183, 232)
        Me.GroupBox11.TabIndex = 35
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "کنسول شماره 11"
        Me.Label546.AutoSize = True
        Me.Label546.BackColor = System.Drawing.Color.Transparent
        Me.Label546.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label546.Location = New System.Drawing.Point(8, 119)
        Me.Label546.Name = "Label546"
        Me.Label546.Size = New System.Drawing.Size(14, 16)
        Me.Label546.TabIndex = 72
        Me.Label546.Text = "-"
        Me.PictureBox306.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox306.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox306.Image = My.Resources.Resources.GH__1_
        Me.PictureBox306.Location = New System.Drawing.Point(64, 197)
        Me.PictureBox306.Name = "PictureBox306"
        Me.PictureBox306.Size = New System.Drawing.Size(24, 26)
        Me.PictureBox306.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox306.TabIndex = 71
        Me.PictureBox306.TabStop = False
        Me.PictureBox257.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox257.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox257.Image = CType(resources.GetObject("PictureBox257.Image"), System.Drawing.Image)
        Me.PictureBox257.Location = New System.Drawing.Point(6, 12)
        Me.PictureBox257.Name = "PictureBox257"
        Me.PictureBox257.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox257.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox257.TabIndex = 70
        Me.PictureBox257.TabStop = False
        Me.PictureBox216.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox216.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox216.Image = CType(resources.GetObject("PictureBox216.Image"), System.Drawing.Image)
        Me.PictureBox216.Location = New System.Drawing.Point(10, 173)
        Me.PictureBox216.Name = "PictureBox216"
        Me.PictureBox216.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox216.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox216.TabIndex = 69
        Me.PictureBox216.TabStop = False
        Me.CheckBox22.AutoSize = True
        Me.CheckBox22.Location = New System.Drawing.Point(120, 175)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox22.TabIndex = 68
        Me.CheckBox22.UseVisualStyleBackColor = True
        Me.CheckBox22.Visible = False
        Me.PictureBox60.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox60.Image = CType(resources.GetObject("PictureBox60.Image"), System.Drawing.Image)
        Me.PictureBox60.Location = New System.Drawing.Point(107, 71)
        Me.PictureBox60.Name = "PictureBox60"
        Me.PictureBox60.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox60.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox60.TabIndex = 48
        Me.PictureBox60.TabStop = False
        Me.PictureBox173.Image = CType(resources.GetObject("PictureBox173.Image"), System.Drawing.Image)
        Me.PictureBox173.Location = New System.Drawing.Point(90, 171)
        Me.PictureBox173.Name = "PictureBox173"
        Me.PictureBox173.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox173.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox173.TabIndex = 67
        Me.PictureBox173.TabStop = False
        Me.PictureBox173.Visible = False
        Me.PictureBox48.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox48.Image = CType(resources.GetObject("PictureBox48.Image"), System.Drawing.Image)
        Me.PictureBox48.Location = New System.Drawing.Point(142, 30)
        Me.PictureBox48.Name = "PictureBox48"
        Me.PictureBox48.Size = New System.Drawing.Size(18, 18)
        Me.PictureBox48.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox48.TabIndex = 47
        Me.PictureBox48.TabStop = False
        Me.Label139.AutoSize = True
        Me.Label139.Location = New System.Drawing.Point(14, 171)
        Me.Label139.Name = "Label139"
        Me.Label139.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label139.Size = New System.Drawing.Size(16, 16)
        Me.Label139.TabIndex = 66
        Me.Label139.Text = "0"
        Me.Label139.Visible = False
        Me.CheckBox23.AutoSize = True
        Me.CheckBox23.Location = New System.Drawing.Point(120, 153)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox23.TabIndex = 65
        Me.CheckBox23.UseVisualStyleBackColor = True
        Me.CheckBox23.Visible = False
        Me.Button8.ForeColor = System.Drawing.Color.Black
        Me.Button8.Location = New System.Drawing.Point(104, 188)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(75, 39)
        Me.Button8.TabIndex = 12
        Me.Button8.Text = "شروع"
        Me.Button8.UseVisualStyleBackColor = True
        Me.PictureBox174.Image = CType(resources.GetObject("PictureBox174.Image"), System.Drawing.Image)
        Me.PictureBox174.Location = New System.Drawing.Point(90, 149)
        Me.PictureBox174.Name = "PictureBox174"
        Me.PictureBox174.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox174.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox174.TabIndex = 64
        Me.PictureBox174.TabStop = False
        Me.PictureBox174.Visible = False
        Me.Label147.AutoSize = True
        Me.Label147.Location = New System.Drawing.Point(14, 149)
        Me.Label147.Name = "Label147"
        Me.Label147.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label147.Size = New System.Drawing.Size(16, 16)
        Me.Label147.TabIndex = 63
        Me.Label147.Text = "0"
        Me.Label147.Visible = False
        Me.Label85.AutoSize = True
        Me.Label85.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label85.Location = New System.Drawing.Point(5, 117)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(16, 16)
        Me.Label85.TabIndex = 11
        Me.Label85.Text = "0"
        Me.Label85.Visible = False
        Me.Label86.AutoSize = True
        Me.Label86.BackColor = System.Drawing.Color.Transparent
        Me.Label86.ForeColor = System.Drawing.Color.Black
        Me.Label86.Location = New System.Drawing.Point(120, 117)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(52, 16)
        Me.Label86.TabIndex = 10
        Me.Label86.Text = "کنسول"
        Me.Label88.AutoSize = True
        Me.Label88.BackColor = System.Drawing.Color.Transparent
        Me.Label88.Location = New System.Drawing.Point(5, 94)
        Me.Label88.Name = "Label88"
        Me.Label88.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label88.Size = New System.Drawing.Size(66, 16)
        Me.Label88.TabIndex = 8
        Me.Label88.Text = "00:00:00"
        Me.Label90.AutoSize = True
        Me.Label90.BackColor = System.Drawing.Color.Transparent
        Me.Label90.Location = New System.Drawing.Point(139, 92)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(35, 16)
        Me.Label90.TabIndex = 6
        Me.Label90.Text = "مدت"
        Me.Label92.AutoSize = True
        Me.Label92.BackColor = System.Drawing.Color.Transparent
        Me.Label92.Location = New System.Drawing.Point(127, 67)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(45, 16)
        Me.Label92.TabIndex = 4
        Me.Label92.Text = "شروع"
        Me.Label94.AutoSize = True
        Me.Label94.BackColor = System.Drawing.Color.Transparent
        Me.Label94.Location = New System.Drawing.Point(5, 71)
        Me.Label94.Name = "Label94"
        Me.Label94.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label94.Size = New System.Drawing.Size(66, 16)
        Me.Label94.TabIndex = 2
        Me.Label94.Text = "00:00:00"
        Me.Label95.AutoSize = True
        Me.Label95.BackColor = System.Drawing.Color.Transparent
        Me.Label95.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label95.ForeColor = System.Drawing.Color.Green
        Me.Label95.Location = New System.Drawing.Point(15, 56)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(20, 16)
        Me.Label95.TabIndex = 1
        Me.Label95.Text = "نام"
        Me.Label96.AutoSize = True
        Me.Label96.BackColor = System.Drawing.Color.Transparent
        Me.Label96.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label96.ForeColor = System.Drawing.Color.Blue
        Me.Label96.Location = New System.Drawing.Point(15, 35)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(52, 16)
        Me.Label96.TabIndex = 0
        Me.Label96.Text = "کد مشتری"
        Me.PictureBox11.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
        Me.PictureBox11.Location = New System.Drawing.Point(60, 122)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox11.TabIndex = 21
        Me.PictureBox11.TabStop = False
        Me.GroupBox10.BackColor = System.Drawing.Color.DarkGray
        Me.GroupBox10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox10.Controls.Add(Me.Label545)
        Me.GroupBox10.Controls.Add(Me.PictureBox305)
        Me.GroupBox10.Controls.Add(Me.PictureBox256)
        Me.GroupBox10.Controls.Add(Me.PictureBox217)
        Me.GroupBox10.Controls.Add(Me.CheckBox20)
        Me.GroupBox10.Controls.Add(Me.PictureBox59)
        Me.GroupBox10.Controls.Add(Me.PictureBox171)
        Me.GroupBox10.Controls.Add(Me.PictureBox47)
        Me.GroupBox10.Controls.Add(Me.Label135)
        Me.GroupBox10.Controls.Add(Me.CheckBox21)
        Me.GroupBox10.Controls.Add(Me.Button9)
        Me.GroupBox10.Controls.Add(Me.PictureBox172)
        Me.GroupBox10.Controls.Add(Me.Label137)
        Me.GroupBox10.Controls.Add(Me.Label97)
        Me.GroupBox10.Controls.Add(Me.Label98)
        Me.GroupBox10.Controls.Add(Me.Label100)
        Me.GroupBox10.Controls.Add(Me.Label102)
        Me.GroupBox10.Controls.Add(Me.Label104)
        Me.GroupBox10.Controls.Add(Me.Label106)
        Me.GroupBox10.Controls.Add(Me.Label107)
        Me.GroupBox10.Controls.Add(Me.Label108)
        Me.GroupBox10.Controls.Add(Me.PictureBox10)
        Me.GroupBox10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox10.ForeColor = System.Drawing.Color.Black
        Me.GroupBox10.Location = New System.Drawing.Point(383, 274)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(183, 232)
        Me.GroupBox10.TabIndex = 34
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "کنسول شماره 10"
        Me.Label545.AutoSize = True
        Me.Label545.BackColor = System.Drawing.Color.Transparent
        Me.Label545.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label545.Location = New System.Drawing.Point(8, 119)
        Me.Label545.Name = "Label545"
        Me.Label545.Size = New System.Drawing.Size(14, 16)
        Me.Label545.TabIndex = 66
        Me.Label545.Text = "-"
        Me.PictureBox305.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox305.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox305.Image = My.Resources.Resources.GH__1_
        Me.PictureBox305.Location = New System.Drawing.Point(64, 197)
        Me.PictureBox305.Name = "PictureBox305"
        Me.PictureBox305.Size = New System.Drawing.Size(24, 26)
        Me.PictureBox305.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox305.TabIndex = 65
        Me.PictureBox305.TabStop = False
        Me.PictureBox256.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox256.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox256.Image = CType(resources.GetObject("PictureBox256.Image"), System.Drawing.Image)
        Me.PictureBox256.Location = New System.Drawing.Point(6, 12)
        Me.PictureBox256.Name = "PictureBox256"
        Me.PictureBox256.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox256.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox256.TabIndex = 64
        Me.PictureBox256.TabStop = False
        Me.PictureBox217.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox217.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox217.Image = CType(resources.GetObject("PictureBox217.Image"), System.Drawing.Image)
        Me.PictureBox217.Location = New System.Drawing.Point(10, 173)
        Me.PictureBox217.Name = "PictureBox217"
        Me.PictureBox217.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox217.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox217.TabIndex = 63
        Me.PictureBox217.TabStop = False
        Me.CheckBox20.AutoSize = True
        Me.CheckBox20.Location = New System.Drawing.Point(119, 175)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox20.TabIndex = 62
        Me.CheckBox20.UseVisualStyleBackColor = True
        Me.CheckBox20.Visible = False
        Me.PictureBox59.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox59.Image = CType(resources.GetObject("PictureBox59.Image"), System.Drawing.Image)
        Me.PictureBox59.Location = New System.Drawing.Point(107, 71)
        Me.PictureBox59.Name = "PictureBox59"
        Me.PictureBox59.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox59.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox59.TabIndex = 47
        Me.PictureBox59.TabStop = False
        Me.PictureBox171.Image = CType(resources.GetObject("PictureBox171.Image"), System.Drawing.Image)
        Me.PictureBox171.Location = New System.Drawing.Point(89, 171)
        Me.PictureBox171.Name = "PictureBox171"
        Me.PictureBox171.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox171.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox171.TabIndex = 61
        Me.PictureBox171.TabStop = False
        Me.PictureBox171.Visible = False
        Me.PictureBox47.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox47.Image = CType(resources.GetObject("PictureBox47.Image"), System.Drawing.Image)
        Me.PictureBox47.Location = New System.Drawing.Point(142, 30)
        Me.PictureBox47.Name = "PictureBox47"
        Me.PictureBox47.Size = New System.Drawing.Size(18, 18)
        Me.PictureBox47.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox47.TabIndex = 46
        Me.PictureBox47.TabStop = False
        Me.Label135.AutoSize = True
        Me.Label135.Location = New System.Drawing.Point(13, 171)
        Me.Label135.Name = "Label135"
        Me.Label135.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label135.Size = New System.Drawing.Size(16, 16)
        Me.Label135.TabIndex = 60
        Me.Label135.Text = "0"
        Me.Label135.Visible = False
        Me.CheckBox21.AutoSize = True
        Me.CheckBox21.Location = New System.Drawing.Point(119, 153)
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox21.TabIndex = 59
        Me.CheckBox21.UseVisualStyleBackColor = True
        Me.CheckBox21.Visible = False
        Me.Button9.ForeColor = System.Drawing.Color.Black
        Me.Button9.Location = New System.Drawing.Point(104, 188)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(75, 39)
        Me.Button9.TabIndex = 12
        Me.Button9.Text = "شروع"
        Me.Button9.UseVisualStyleBackColor = True
        Me.PictureBox172.Image = CType(resources.GetObject("PictureBox172.Image"), System.Drawing.Image)
        Me.PictureBox172.Location = New System.Drawing.Point(89, 149)
        Me.PictureBox172.Name = "PictureBox172"
        Me.PictureBox172.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox172.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox172.TabIndex = 58
        Me.PictureBox172.TabStop = False
        Me.PictureBox172.Visible = False
        Me.Label137.AutoSize = True
        Me.Label137.Location = New System.Drawing.Point(13, 149)
        Me.Label137.Name = "Label137"
        Me.Label137.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label137.Size = New System.Drawing.Size(16, 16)
        Me.Label137.TabIndex = 57
        Me.Label137.Text = "0"
        Me.Label137.Visible = False
        Me.Label97.AutoSize = True
        Me.Label97.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label97.Location = New System.Drawing.Point(5, 117)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(16, 16)
        Me.Label97.TabIndex = 11
        Me.Label97.Text = "0"
        Me.Label97.Visible = False
        Me.Label98.AutoSize = True
        Me.Label98.BackColor = System.Drawing.Color.Transparent
        Me.Label98.ForeColor = System.Drawing.Color.Black
        Me.Label98.Location = New System.Drawing.Point(120, 117)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(52, 16)
        Me.Label98.TabIndex = 10
        Me.Label98.Text = "کنسول"
        Me.Label100.AutoSize = True
        Me.Label100.BackColor = System.Drawing.Color.Transparent
        Me.Label100.Location = New System.Drawing.Point(5, 94)
        Me.Label100.Name = "Label100"
        Me.Label100.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label100.Size = New System.Drawing.Size(66, 16)
        Me.Label100.TabIndex = 8
        Me.Label100.Text = "00:00:00"
        Me.Label102.AutoSize = True
        Me.Label102.BackColor = System.Drawing.Color.Transparent
        Me.Label102.Location = New System.Drawing.Point(139, 92)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(35, 16)
        Me.Label102.TabIndex = 6
        Me.Label102.Text = "مدت"
        Me.Label104.AutoSize = True
        Me.Label104.BackColor = System.Drawing.Color.Transparent
        Me.Label104.Location = New System.Drawing.Point(127, 67)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(45, 16)
        Me.Label104.TabIndex = 4
        Me.Label104.Text = "شروع"
        Me.Label106.AutoSize = True
        Me.Label106.BackColor = System.Drawing.Color.Transparent
        Me.Label106.Location = New System.Drawing.Point(5, 71)
        Me.Label106.Name = "Label106"
        Me.Label106.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label106.Size = New System.Drawing.Size(66, 16)
        Me.Label106.TabIndex = 2
        Me.Label106.Text = "00:00:00"
        Me.Label107.AutoSize = True
        Me.Label107.BackColor = System.Drawing.Color.Transparent
        Me.Label107.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label107.ForeColor = System.Drawing.Color.Green
        Me.Label107.Location = New System.Drawing.Point(15, 56)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(20, 16)
        Me.Label107.TabIndex = 1
        Me.Label107.Text = "نام"
        Me.Label108.AutoSize = True
        Me.Label108.BackColor = System.Drawing.Color.Transparent
        Me.Label108.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label108.ForeColor = System.Drawing.Color.Blue
        Me.Label108.Location = New System.Drawing.Point(15, 35)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(52, 16)
        Me.Label108.TabIndex = 0
        Me.Label108.Text = "کد مشتری"
        Me.PictureBox10.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(60, 122)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox10.TabIndex = 20
        Me.PictureBox10.TabStop = False
        Me.GroupBox9.BackColor = System.Drawing.Color.DarkGray
        Me.GroupBox9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox9.Controls.Add(Me.Label544)
        Me.GroupBox9.Controls.Add(Me.PictureBox304)
        Me.GroupBox9.Controls.Add(Me.PictureBox255)
        Me.GroupBox9.Controls.Add(Me.PictureBox218)
        Me.GroupBox9.Controls.Add(Me.CheckBox18)
        Me.GroupBox9.Controls.Add(Me.PictureBox72)
        Me.GroupBox9.Controls.Add(Me.Label123)
        Me.GroupBox9.Controls.Add(Me.CheckBox19)
        Me.GroupBox9.Controls.Add(Me.PictureBox73)
        Me.GroupBox9.Controls.Add(Me.Label125)
        Me.GroupBox9.Controls.Add(Me.PictureBox58)
        Me.GroupBox9.Controls.Add(Me.PictureBox46)
        Me.GroupBox9.Controls.Add(Me.Button10)
        Me.GroupBox9.Controls.Add(Me.Label109)
        Me.GroupBox9.Controls.Add(Me.Label110)
        Me.GroupBox9.Controls.Add(Me.Label112)
        Me.GroupBox9.Controls.Add(Me.Label114)
        Me.GroupBox9.Controls.Add(Me.Label116)
        Me.GroupBox9.Controls.Add(Me.Label118)
        Me.GroupBox9.Controls.Add(Me.Label119)
        Me.GroupBox9.Controls.Add(Me.Label120)
        Me.GroupBox9.Controls.Add(Me.PictureBox9)
        Me.GroupBox9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox9.ForeColor = System.Drawing.Color.Black
        Me.GroupBox9.Location = New System.Drawing.Point(572, 274)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(183, 232)
        Me.GroupBox9.TabIndex = 33
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "کنسول شماره 9"
        Me.Label544.AutoSize = True
        Me.Label544.BackColor = System.Drawing.Color.Transparent
        Me.Label544.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label544.Location = New System.Drawing.Point(8, 119)
        Me.Label544.Name = "Label544"
        Me.Label544.Size = New System.Drawing.Size(14, 16)
        Me.Label544.TabIndex = 64
        Me.Label544.Text = "-"
        Me.PictureBox304.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox304.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox304.Image = My.Resources.Resources.GH__1_
        Me.PictureBox304.Location = New System.Drawing.Point(64, 197)
        Me.PictureBox304.Name = "PictureBox304"
        Me.PictureBox304.Size = New System.Drawing.Size(24, 26)
        Me.PictureBox304.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox304.TabIndex = 63
        Me.PictureBox304.TabStop = False
        Me.PictureBox255.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox255.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox255.Image = CType(resources.GetObject("PictureBox255.Image"), System.Drawing.Image)
        Me.PictureBox255.Location = New System.Drawing.Point(6, 12)
        Me.PictureBox255.Name = "PictureBox255"
        Me.PictureBox255.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox255.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox255.TabIndex = 58
        Me.PictureBox255.TabStop = False
        Me.PictureBox218.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox218.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox218.Image = CType(resources.GetObject("PictureBox218.Image"), System.Drawing.Image)
        Me.PictureBox218.Location = New System.Drawing.Point(10, 173)
        Me.PictureBox218.Name = "PictureBox218"
        Me.PictureBox218.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox218.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox218.TabIndex = 57
        Me.PictureBox218.TabStop = False
        Me.CheckBox18.AutoSize = True
        Me.CheckBox18.Location = New System.Drawing.Point(122, 173)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox18.TabIndex = 56
        Me.CheckBox18.UseVisualStyleBackColor = True
        Me.CheckBox18.Visible = False
        Me.PictureBox72.Image = CType(resources.GetObject("PictureBox72.Image"), System.Drawing.Image)
        Me.PictureBox72.Location = New System.Drawing.Point(92, 169)
        Me.PictureBox72.Name = "PictureBox72"
        Me.PictureBox72.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox72.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox72.TabIndex = 55
        Me.PictureBox72.TabStop = False
        Me.PictureBox72.Visible = False
        Me.Label123.AutoSize = True
        Me.Label123.Location = New System.Drawing.Point(16, 169)
        Me.Label123.Name = "Label123"
        Me.Label123.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label123.Size = New System.Drawing.Size(16, 16)
        Me.Label123.TabIndex = 54
        Me.Label123.Text = "0"
        Me.Label123.Visible = False
        Me.CheckBox19.AutoSize = True
        Me.CheckBox19.Location = New System.Drawing.Point(122, 151)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox19.TabIndex = 53
        Me.CheckBox19.UseVisualStyleBackColor = True
        Me.CheckBox19.Visible = False
        Me.PictureBox73.Image = CType(resources.GetObject("PictureBox73.Image"), System.Drawing.Image)
        Me.PictureBox73.Location = New System.Drawing.Point(92, 147)
        Me.PictureBox73.Name = "PictureBox73"
        Me.PictureBox73.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox73.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox73.TabIndex = 52
        Me.PictureBox73.TabStop = False
        Me.PictureBox73.Visible = False
        Me.Label125.AutoSize = True
        Me.Label125.Location = New System.Drawing.Point(16, 147)
        Me.Label125.Name = "Label125"
        Me.Label125.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label125.Size = New System.Drawing.Size(16, 16)
        Me.Label125.TabIndex = 51
        Me.Label125.Text = "0"
        Me.Label125.Visible = False
        Me.PictureBox58.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox58.Image = CType(resources.GetObject("PictureBox58.Image"), System.Drawing.Image)
        Me.PictureBox58.Location = New System.Drawing.Point(107, 71)
        Me.PictureBox58.Name = "PictureBox58"
        Me.PictureBox58.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox58.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox58.TabIndex = 46
        Me.PictureBox58.TabStop = False
        Me.PictureBox46.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox46.Image = CType(resources.GetObject("PictureBox46.Image"), System.Drawing.Image)
        Me.PictureBox46.Location = New System.Drawing.Point(142, 30)
        Me.PictureBox46.Name = "PictureBox46"
        Me.PictureBox46.Size = New System.Drawing.Size(18, 18)
        Me.PictureBox46.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox46.TabIndex = 45
        Me.PictureBox46.TabStop = False
        Me.Button10.ForeColor = System.Drawing.Color.Black
        Me.Button10.Location = New System.Drawing.Point(104, 188)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(75, 39)
        Me.Button10.TabIndex = 12
        Me.Button10.Text = "شروع"
        Me.Button10.UseVisualStyleBackColor = True
        Me.Label109.AutoSize = True
        Me.Label109.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label109.Location = New System.Drawing.Point(5, 117)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(16, 16)
        Me.Label109.TabIndex = 11
        Me.Label109.Text = "0"
        Me.Label109.Visible = False
        Me.Label110.AutoSize = True
        Me.Label110.BackColor = System.Drawing.Color.Transparent
        Me.Label110.ForeColor = System.Drawing.Color.Black
        Me.Label110.Location = New System.Drawing.Point(120, 117)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(52, 16)
        Me.Label110.TabIndex = 10
        Me.Label110.Text = "کنسول"
        Me.Label112.AutoSize = True
        Me.Label112.BackColor = System.Drawing.Color.Transparent
        Me.Label112.Location = New System.Drawing.Point(5, 94)
        Me.Label112.Name = "Label112"
        Me.Label112.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label112.Size = New System.Drawing.Size(66, 16)
        Me.Label112.TabIndex = 8
        Me.Label112.Text = "00:00:00"
        Me.Label114.AutoSize = True
        Me.Label114.BackColor = System.Drawing.Color.Transparent
        Me.Label114.Location = New System.Drawing.Point(139, 92)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(35, 16)
        Me.Label114.TabIndex = 6
        Me.Label114.Text = "مدت"
        Me.Label116.AutoSize = True
        Me.Label116.BackColor = System.Drawing.Color.Transparent
        Me.Label116.Location = New System.Drawing.Point(127, 67)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(45, 16)
        Me.Label116.TabIndex = 4
        Me.Label116.Text = "شروع"
        Me.Label118.AutoSize = True
        Me.Label118.BackColor = System.Drawing.Color.Transparent
        Me.Label118.Location = New System.Drawing.Point(5, 71)
        Me.Label118.Name = "Label118"
        Me.Label118.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label118.Size = New System.Drawing.Size(66, 16)
        Me.Label118.TabIndex = 2
        Me.Label118.Text = "00:00:00"
        Me.Label119.AutoSize = True
        Me.Label119.BackColor = System.Drawing.Color.Transparent
        Me.Label119.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label119.ForeColor = System.Drawing.Color.Green
        Me.Label119.Location = New System.Drawing.Point(15, 56)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(20, 16)
        Me.Label119.TabIndex = 1
        Me.Label119.Text = "نام"
        Me.Label120.AutoSize = True
        Me.Label120.BackColor = System.Drawing.Color.Transparent
        Me.Label120.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label120.ForeColor = System.Drawing.Color.Blue
        Me.Label120.Location = New System.Drawing.Point(15, 35)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(52, 16)
        Me.Label120.TabIndex = 0
        Me.Label120.Text = "کد مشتری"
        Me.PictureBox9.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(60, 122)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox9.TabIndex = 19
        Me.PictureBox9.TabStop = False
        Me.GroupBox8.BackColor = System.Drawing.Color.DarkGray
        Me.GroupBox8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox8.Controls.Add(Me.Label543)
        Me.GroupBox8.Controls.Add(Me.PictureBox303)
        Me.GroupBox8.Controls.Add(Me.PictureBox254)
        Me.GroupBox8.Controls.Add(Me.PictureBox219)
        Me.GroupBox8.Controls.Add(Me.CheckBox16)
        Me.GroupBox8.Controls.Add(Me.PictureBox70)
        Me.GroupBox8.Controls.Add(Me.Label111)
        Me.GroupBox8.Controls.Add(Me.CheckBox17)
        Me.GroupBox8.Controls.Add(Me.PictureBox71)
        Me.GroupBox8.Controls.Add(Me.Label113)
        Me.GroupBox8.Controls.Add(Me.PictureBox57)
        Me.GroupBox8.Controls.Add(Me.PictureBox45)
        Me.GroupBox8.Controls.Add(Me.Button11)
        Me.GroupBox8.Controls.Add(Me.Label121)
        Me.GroupBox8.Controls.Add(Me.Label122)
        Me.GroupBox8.Controls.Add(Me.Label124)
        Me.GroupBox8.Controls.Add(Me.Label126)
        Me.GroupBox8.Controls.Add(Me.Label128)
        Me.GroupBox8.Controls.Add(Me.Label130)
        Me.GroupBox8.Controls.Add(Me.Label131)
        Me.GroupBox8.Controls.Add(Me.Label132)
        Me.GroupBox8.Controls.Add(Me.PictureBox8)
        Me.GroupBox8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox8.ForeColor = System.Drawing.Color.Black
        Me.GroupBox8.Location = New System.Drawing.Point(757, 274)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(183, 232)
        Me.GroupBox8.TabIndex = 32
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "کنسول شماره 8"
        Me.Label543.AutoSize = True
        Me.Label543.BackColor = System.Drawing.Color.Transparent
        Me.Label543.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label543.Location = New System.Drawing.Point(8, 119)
        Me.Label543.Name = "Label543"
        Me.Label543.Size = New System.Drawing.Size(14, 16)
        Me.Label543.TabIndex = 64
        Me.Label543.Text = "-"
        Me.PictureBox303.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox303.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox303.Image = My.Resources.Resources.GH__1_
        Me.PictureBox303.Location = New System.Drawing.Point(64, 197)
        Me.PictureBox303.Name = "PictureBox303"
        Me.PictureBox303.Size = New System.Drawing.Size(24, 26)
        Me.PictureBox303.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox303.TabIndex = 63
        Me.PictureBox303.TabStop = False
        Me.PictureBox254.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox254.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox254.Image = CType(resources.GetObject("PictureBox254.Image"), System.Drawing.Image)
        Me.PictureBox254.Location = New System.Drawing.Point(6, 12)
        Me.PictureBox254.Name = "PictureBox254"
        Me.PictureBox254.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox254.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox254.TabIndex = 58
        Me.PictureBox254.TabStop = False
        Me.PictureBox219.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox219.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox219.Image = CType(resources.GetObject("PictureBox219.Image"), System.Drawing.Image)
        Me.PictureBox219.Location = New System.Drawing.Point(10, 173)
        Me.PictureBox219.Name = "PictureBox219"
        Me.PictureBox219.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox219.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox219.TabIndex = 57
        Me.PictureBox219.TabStop = False
        Me.CheckBox16.AutoSize = True
        Me.CheckBox16.Location = New System.Drawing.Point(122, 175)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox16.TabIndex = 56
        Me.CheckBox16.UseVisualStyleBackColor = True
        Me.CheckBox16.Visible = False
        Me.PictureBox70.Image = CType(resources.GetObject("PictureBox70.Image"), System.Drawing.Image)
        Me.PictureBox70.Location = New System.Drawing.Point(92, 171)
        Me.PictureBox70.Name = "PictureBox70"
        Me.PictureBox70.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox70.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox70.TabIndex = 55
        Me.PictureBox70.TabStop = False
        Me.PictureBox70.Visible = False
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(16, 171)
        Me.Label111.Name = "Label111"
        Me.Label111.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label111.Size = New System.Drawing.Size(16, 16)
        Me.Label111.TabIndex = 54
        Me.Label111.Text = "0"
        Me.Label111.Visible = False
        Me.CheckBox17.AutoSize = True
        Me.CheckBox17.Location = New System.Drawing.Point(122, 153)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox17.TabIndex = 53
        Me.CheckBox17.UseVisualStyleBackColor = True
        Me.CheckBox17.Visible = False
        Me.PictureBox71.Image = CType(resources.GetObject("PictureBox71.Image"), System.Drawing.Image)
        Me.PictureBox71.Location = New System.Drawing.Point(92, 149)
        Me.PictureBox71.Name = "PictureBox71"
        Me.PictureBox71.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox71.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox71.TabIndex = 52
        Me.PictureBox71.TabStop = False
        Me.PictureBox71.Visible = False
        Me.Label113.AutoSize = True
        Me.Label113.Location = New System.Drawing.Point(16, 149)
        Me.Label113.Name = "Label113"
        Me.Label113.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label113.Size = New System.Drawing.Size(16, 16)
        Me.Label113.TabIndex = 51
        Me.Label113.Text = "0"
        Me.Label113.Visible = False
        Me.PictureBox57.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox57.Image = CType(resources.GetObject("PictureBox57.Image"), System.Drawing.Image)
        Me.PictureBox57.Location = New System.Drawing.Point(107, 71)
        Me.PictureBox57.Name = "PictureBox57"
        Me.PictureBox57.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox57.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox57.TabIndex = 46
        Me.PictureBox57.TabStop = False
        Me.PictureBox45.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox45.Image = CType(resources.GetObject("PictureBox45.Image"), System.Drawing.Image)
        Me.PictureBox45.Location = New System.Drawing.Point(142, 30)
        Me.PictureBox45.Name = "PictureBox45"
        Me.PictureBox45.Size = New System.Drawing.Size(18, 18)
        Me.PictureBox45.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox45.TabIndex = 44
        Me.PictureBox45.TabStop = False
        Me.Button11.ForeColor = System.Drawing.Color.Black
        Me.Button11.Location = New System.Drawing.Point(104, 188)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(75, 39)
        Me.Button11.TabIndex = 12
        Me.Button11.Text = "شروع"
        Me.Button11.UseVisualStyleBackColor = True
        Me.Label121.AutoSize = True
        Me.Label121.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label121.Location = New System.Drawing.Point(5, 117)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(16, 16)
        Me.Label121.TabIndex = 11
        Me.Label121.Text = "0"
        Me.Label121.Visible = False
        Me.Label122.AutoSize = True
        Me.Label122.BackColor = System.Drawing.Color.Transparent
        Me.Label122.ForeColor = System.Drawing.Color.Black
        Me.Label122.Location = New System.Drawing.Point(120, 117)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(52, 16)
        Me.Label122.TabIndex = 10
        Me.Label122.Text = "کنسول"
        Me.Label124.AutoSize = True
        Me.Label124.BackColor = System.Drawing.Color.Transparent
        Me.Label124.Location = New System.Drawing.Point(5, 94)
        Me.Label124.Name = "Label124"
        Me.Label124.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label124.Size = New System.Drawing.Size(66, 16)
        Me.Label124.TabIndex = 8
        Me.Label124.Text = "00:00:00"
        Me.Label126.AutoSize = True
        Me.Label126.BackColor = System.Drawing.Color.Transparent
        Me.Label126.Location = New System.Drawing.Point(139, 92)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(35, 16)
        Me.Label126.TabIndex = 6
        Me.Label126.Text = "مدت"
        Me.Label128.AutoSize = True
        Me.Label128.BackColor = System.Drawing.Color.Transparent
        Me.Label128.Location = New System.Drawing.Point(127, 67)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(45, 16)
        Me.Label128.TabIndex = 4
        Me.Label128.Text = "شروع"
        Me.Label130.AutoSize = True
        Me.Label130.BackColor = System.Drawing.Color.Transparent
        Me.Label130.Location = New System.Drawing.Point(5, 71)
        Me.Label130.Name = "Label130"
        Me.Label130.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label130.Size = New System.Drawing.Size(66, 16)
        Me.Label130.TabIndex = 2
        Me.Label130.Text = "00:00:00"
        Me.Label131.AutoSize = True
        Me.Label131.BackColor = System.Drawing.Color.Transparent
        Me.Label131.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label131.ForeColor = System.Drawing.Color.Green
        Me.Label131.Location = New System.Drawing.Point(19, 56)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(20, 16)
        Me.Label131.TabIndex = 1
        Me.Label131.Text = "نام"
        Me.Label132.AutoSize = True
        Me.Label132.BackColor = System.Drawing.Color.Transparent
        Me.Label132.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label132.ForeColor = System.Drawing.Color.Blue
        Me.Label132.Location = New System.Drawing.Point(19, 35)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(52, 16)
        Me.Label132.TabIndex = 0
        Me.Label132.Text = "کد مشتری"
        Me.PictureBox8.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(60, 122)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 18
        Me.PictureBox8.TabStop = False
        Me.GroupBox7.BackColor = System.Drawing.Color.DarkGray
        Me.GroupBox7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox7.Controls.Add(Me.Label542)
        Me.GroupBox7.Controls.Add(Me.PictureBox302)
        Me.GroupBox7.Controls.Add(Me.PictureBox253)
        Me.GroupBox7.Controls.Add(Me.PictureBox220)
        Me.GroupBox7.Controls.Add(Me.CheckBox14)
        Me.GroupBox7.Controls.Add(Me.PictureBox62)
        Me.GroupBox7.Controls.Add(Me.Label99)
        Me.GroupBox7.Controls.Add(Me.CheckBox15)
        Me.GroupBox7.Controls.Add(Me.PictureBox65)
        Me.GroupBox7.Controls.Add(Me.Label101)
        Me.GroupBox7.Controls.Add(Me.PictureBox56)
        Me.GroupBox7.Controls.Add(Me.PictureBox44)
        Me.GroupBox7.Controls.Add(Me.Button12)
        Me.GroupBox7.Controls.Add(Me.Label133)
        Me.GroupBox7.Controls.Add(Me.Label134)
        Me.GroupBox7.Controls.Add(Me.Label136)
        Me.GroupBox7.Controls.Add(Me.Label138)
        Me.GroupBox7.Controls.Add(Me.Label140)
        Me.GroupBox7.Controls.Add(Me.Label142)
        Me.GroupBox7.Controls.Add(Me.Label143)
        Me.GroupBox7.Controls.Add(Me.Label144)
        Me.GroupBox7.Controls.Add(Me.PictureBox7)
        Me.GroupBox7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox7.ForeColor = System.Drawing.Color.Black
        Me.GroupBox7.Location = New System.Drawing.Point(946, 274)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(183, 232)
        Me.GroupBox7.TabIndex = 31
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "کنسول شماره 7"
        Me.Label542.AutoSize = True
        Me.Label542.BackColor = System.Drawing.Color.Transparent
        Me.Label542.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label542.Location = New System.Drawing.Point(8, 119)
        Me.Label542.Name = "Label542"
        Me.Label542.Size = New System.Drawing.Size(14, 16)
        Me.Label542.TabIndex = 64
        Me.Label542.Text = "-"
        Me.PictureBox302.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox302.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox302.Image = My.Resources.Resources.GH__1_
        Me.PictureBox302.Location = New System.Drawing.Point(64, 197)
        Me.PictureBox302.Name = "PictureBox302"
        Me.PictureBox302.Size = New System.Drawing.Size(24, 26)
        Me.PictureBox302.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox302.TabIndex = 63
        Me.PictureBox302.TabStop = False
        Me.PictureBox253.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox253.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox253.Image = CType(resources.GetObject("PictureBox253.Image"), System.Drawing.Image)
        Me.PictureBox253.Location = New System.Drawing.Point(6, 12)
        Me.PictureBox253.Name = "PictureBox253"
        Me.PictureBox253.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox253.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox253.TabIndex = 58
        Me.PictureBox253.TabStop = False
        Me.PictureBox220.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox220.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox220.Image = CType(resources.GetObject("PictureBox220.Image"), System.Drawing.Image)
        Me.PictureBox220.Location = New System.Drawing.Point(10, 173)
        Me.PictureBox220.Name = "PictureBox220"
        Me.PictureBox220.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox220.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox220.TabIndex = 57
        Me.PictureBox220.TabStop = False
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.Location = New System.Drawing.Point(121, 173)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox14.TabIndex = 56
        Me.CheckBox14.UseVisualStyleBackColor = True
        Me.CheckBox14.Visible = False
        Me.PictureBox62.Image = CType(resources.GetObject("PictureBox62.Image"), System.Drawing.Image)
        Me.PictureBox62.Location = New System.Drawing.Point(91, 169)
        Me.PictureBox62.Name = "PictureBox62"
        Me.PictureBox62.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox62.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox62.TabIndex = 55
        Me.PictureBox62.TabStop = False
        Me.PictureBox62.Visible = False
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(15, 169)
        Me.Label99.Name = "Label99"
        Me.Label99.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label99.Size = New System.Drawing.Size(16, 16)
        Me.Label99.TabIndex = 54
        Me.Label99.Text = "0"
        Me.Label99.Visible = False
        Me.CheckBox15.AutoSize = True
        Me.CheckBox15.Location = New System.Drawing.Point(121, 151)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox15.TabIndex = 53
        Me.CheckBox15.UseVisualStyleBackColor = True
        Me.CheckBox15.Visible = False
        Me.PictureBox65.Image = CType(resources.GetObject("PictureBox65.Image"), System.Drawing.Image)
        Me.PictureBox65.Location = New System.Drawing.Point(91, 147)
        Me.PictureBox65.Name = "PictureBox65"
        Me.PictureBox65.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox65.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox65.TabIndex = 52
        Me.PictureBox65.TabStop = False
        Me.PictureBox65.Visible = False
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(15, 147)
        Me.Label101.Name = "Label101"
        Me.Label101.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label101.Size = New System.Drawing.Size(16, 16)
        Me.Label101.TabIndex = 51
        Me.Label101.Text = "0"
        Me.Label101.Visible = False
        Me.PictureBox56.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox56.Image = CType(resources.GetObject("PictureBox56.Image"), System.Drawing.Image)
        Me.PictureBox56.Location = New System.Drawing.Point(107, 71)
        Me.PictureBox56.Name = "PictureBox56"
        Me.PictureBox56.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox56.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox56.TabIndex = 46
        Me.PictureBox56.TabStop = False
        Me.PictureBox44.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox44.Image = CType(resources.GetObject("PictureBox44.Image"), System.Drawing.Image)
        Me.PictureBox44.Location = New System.Drawing.Point(142, 30)
        Me.PictureBox44.Name = "PictureBox44"
        Me.PictureBox44.Size = New System.Drawing.Size(18, 18)
        Me.PictureBox44.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox44.TabIndex = 43
        Me.PictureBox44.TabStop = False
        Me.Button12.ForeColor = System.Drawing.Color.Black
        Me.Button12.Location = New System.Drawing.Point(104, 188)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(75, 39)
        Me.Button12.TabIndex = 12
        Me.Button12.Text = "شروع"
        Me.Button12.UseVisualStyleBackColor = True
        Me.Label133.AutoSize = True
        Me.Label133.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label133.Location = New System.Drawing.Point(5, 117)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(16, 16)
        Me.Label133.TabIndex = 11
        Me.Label133.Text = "0"
        Me.Label133.Visible = False
        Me.Label134.AutoSize = True
        Me.Label134.BackColor = System.Drawing.Color.Transparent
        Me.Label134.ForeColor = System.Drawing.Color.Black
        Me.Label134.Location = New System.Drawing.Point(120, 117)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(52, 16)
        Me.Label134.TabIndex = 10
        Me.Label134.Text = "کنسول"
        Me.Label136.AutoSize = True
        Me.Label136.BackColor = System.Drawing.Color.Transparent
        Me.Label136.Location = New System.Drawing.Point(5, 94)
        Me.Label136.Name = "Label136"
        Me.Label136.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label136.Size = New System.Drawing.Size(66, 16)
        Me.Label136.TabIndex = 8
        Me.Label136.Text = "00:00:00"
        Me.Label138.AutoSize = True
        Me.Label138.BackColor = System.Drawing.Color.Transparent
        Me.Label138.Location = New System.Drawing.Point(139, 92)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(35, 16)
        Me.Label138.TabIndex = 6
        Me.Label138.Text = "مدت"
        Me.Label140.AutoSize = True
        Me.Label140.BackColor = System.Drawing.Color.Transparent
        Me.Label140.Location = New System.Drawing.Point(127, 67)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(45, 16)
        Me.Label140.TabIndex = 4
        Me.Label140.Text = "شروع"
        Me.Label142.AutoSize = True
        Me.Label142.BackColor = System.Drawing.Color.Transparent
        Me.Label142.Location = New System.Drawing.Point(5, 71)
        Me.Label142.Name = "Label142"
        Me.Label142.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label142.Size = New System.Drawing.Size(66, 16)
        Me.Label142.TabIndex = 2
        Me.Label142.Text = "00:00:00"
        Me.Label143.AutoSize = True
        Me.Label143.BackColor = System.Drawing.Color.Transparent
        Me.Label143.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label143.ForeColor = System.Drawing.Color.Green
        Me.Label143.Location = New System.Drawing.Point(15, 56)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(20, 16)
        Me.Label143.TabIndex = 1
        Me.Label143.Text = "نام"
        Me.Label144.AutoSize = True
        Me.Label144.BackColor = System.Drawing.Color.Transparent
        Me.Label144.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label144.ForeColor = System.Drawing.Color.Blue
        Me.Label144.Location = New System.Drawing.Point(15, 35)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(52, 16)
        Me.Label144.TabIndex = 0
        Me.Label144.Text = "کد مشتری"
        Me.PictureBox7.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(60, 122)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 17
        Me.PictureBox7.TabStop = False
        Me.GroupBox6.BackColor = System.Drawing.Color.DarkGray
        Me.GroupBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox6.Controls.Add(Me.Label541)
        Me.GroupBox6.Controls.Add(Me.PictureBox301)
        Me.GroupBox6.Controls.Add(Me.PictureBox252)
        Me.GroupBox6.Controls.Add(Me.PictureBox214)
        Me.GroupBox6.Controls.Add(Me.CheckBox12)
        Me.GroupBox6.Controls.Add(Me.PictureBox55)
        Me.GroupBox6.Controls.Add(Me.PictureBox169)
        Me.GroupBox6.Controls.Add(Me.PictureBox43)
        Me.GroupBox6.Controls.Add(Me.Label89)
        Me.GroupBox6.Controls.Add(Me.CheckBox13)
        Me.GroupBox6.Controls.Add(Me.Button6)
        Me.GroupBox6.Controls.Add(Me.PictureBox170)
        Me.GroupBox6.Controls.Add(Me.Label91)
        Me.GroupBox6.Controls.Add(Me.Label61)
        Me.GroupBox6.Controls.Add(Me.Label62)
        Me.GroupBox6.Controls.Add(Me.Label64)
        Me.GroupBox6.Controls.Add(Me.Label66)
        Me.GroupBox6.Controls.Add(Me.Label68)
        Me.GroupBox6.Controls.Add(Me.Label70)
        Me.GroupBox6.Controls.Add(Me.Label71)
        Me.GroupBox6.Controls.Add(Me.Label72)
        Me.GroupBox6.Controls.Add(Me.PictureBox6)
        Me.GroupBox6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox6.ForeColor = System.Drawing.Color.Black
        Me.GroupBox6.Location = New System.Drawing.Point(6, 2)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(183, 232)
        Me.GroupBox6.TabIndex = 30
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "کنسول شماره 6"
        Me.Label541.AutoSize = True
        Me.Label541.BackColor = System.Drawing.Color.Transparent
        Me.Label541.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label541.Location = New System.Drawing.Point(8, 119)
        Me.Label541.Name = "Label541"
        Me.Label541.Size = New System.Drawing.Size(14, 16)
        Me.Label541.TabIndex = 63
        Me.Label541.Text = "-"
        Me.PictureBox301.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox301.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox301.Image = My.Resources.Resources.GH__1_
        Me.PictureBox301.Location = New System.Drawing.Point(64, 199)
        Me.PictureBox301.Name = "PictureBox301"
        Me.PictureBox301.Size = New System.Drawing.Size(24, 26)
        Me.PictureBox301.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox301.TabIndex = 62
        Me.PictureBox301.TabStop = False
        Me.PictureBox252.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox252.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

End Class
