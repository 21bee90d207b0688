Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.PictureBox149.TabStop = False
        Me.GroupBox46.Controls.Add(Me.ListBox4)
        Me.GroupBox46.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox46.Location = New System.Drawing.Point(318, 202)
        Me.GroupBox46.Name = "GroupBox46"
        Me.GroupBox46.Size = New System.Drawing.Size(129, 283)
        Me.GroupBox46.TabIndex = 5
        Me.GroupBox46.TabStop = False
        Me.GroupBox46.Text = "لیست  کد مشتریان ویژه"
        '
        'ListBox4
        '
        Me.ListBox4.ForeColor = System.Drawing.Color.Green
        Me.ListBox4.FormattingEnabled = True
        Me.ListBox4.Location = New System.Drawing.Point(19, 33)
        Me.ListBox4.Name = "ListBox4"
        Me.ListBox4.Size = New System.Drawing.Size(94, 238)
        Me.ListBox4.TabIndex = 0
        '
        'GroupBox38
        '
        Me.GroupBox38.BackColor = System.Drawing.Color.DarkGray
        Me.GroupBox38.Controls.Add(Me.Label425)
        Me.GroupBox38.Controls.Add(Me.Label424)
        Me.GroupBox38.Controls.Add(Me.Button39)
        Me.GroupBox38.Controls.Add(Me.Label8)
        Me.GroupBox38.Controls.Add(Me.Label369)
        Me.GroupBox38.Controls.Add(Me.Label368)
        Me.GroupBox38.Controls.Add(Me.TextBox1)
        Me.GroupBox38.Controls.Add(Me.ComboBox1)
        Me.GroupBox38.Controls.Add(Me.Label367)
        Me.GroupBox38.Controls.Add(Me.Label366)
        Me.GroupBox38.Controls.Add(Me.PictureBox344)
        Me.GroupBox38.Controls.Add(Me.PictureBox336)
        Me.GroupBox38.Controls.Add(Me.PictureBox245)
        Me.GroupBox38.Controls.Add(Me.PictureBox147)
        Me.GroupBox38.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox38.Location = New System.Drawing.Point(856, 9)
        Me.GroupBox38.Name = "GroupBox38"
        Me.GroupBox38.Size = New System.Drawing.Size(282, 178)
        Me.GroupBox38.TabIndex = 0
        Me.GroupBox38.TabStop = False
        Me.GroupBox38.Text = "انتخاب مشتری"
        '
        'Label425
        '
        Me.Label425.AutoSize = True
        Me.Label425.ForeColor = System.Drawing.Color.Green
        Me.Label425.Location = New System.Drawing.Point(19, 148)
        Me.Label425.Name = "Label425"
        Me.Label425.Size = New System.Drawing.Size(14, 16)
        Me.Label425.TabIndex = 25
        Me.Label425.Text = "-"
        '
        'Label424
        '
        Me.Label424.AutoSize = True
        Me.Label424.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label424.Location = New System.Drawing.Point(141, 151)
        Me.Label424.Name = "Label424"
        Me.Label424.Size = New System.Drawing.Size(133, 16)
        Me.Label424.TabIndex = 24
        Me.Label424.Text = "تاریخ اتمام عضویت ویژه"
        '
        'Button39
        '
        Me.Button39.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button39.ForeColor = System.Drawing.Color.Blue
        Me.Button39.Location = New System.Drawing.Point(62, 118)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(207, 30)
        Me.Button39.TabIndex = 6
        Me.Button39.Text = "به مشتری ویژه تبدیل شود"
        Me.Button39.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.Red
        Me.Label8.Location = New System.Drawing.Point(169, 23)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(34, 16)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "ویژه"
        Me.Label8.Visible = False
        '
        'Label369
        '
        Me.Label369.AutoSize = True
        Me.Label369.Location = New System.Drawing.Point(249, 54)
        Me.Label369.Name = "Label369"
        Me.Label369.Size = New System.Drawing.Size(25, 16)
        Me.Label369.TabIndex = 5
        Me.Label369.Text = "نام"
        '
        'Label368
        '
        Me.Label368.AutoSize = True
        Me.Label368.Location = New System.Drawing.Point(250, 28)
        Me.Label368.Name = "Label368"
        Me.Label368.Size = New System.Drawing.Size(22, 16)
        Me.Label368.TabIndex = 4
        Me.Label368.Text = "کد"
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(16, 17)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox1.Size = New System.Drawing.Size(99, 30)
        Me.TextBox1.TabIndex = 3
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(16, 52)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(200, 24)
        Me.ComboBox1.TabIndex = 2
        '
        'Label367
        '
        Me.Label367.AutoSize = True
        Me.Label367.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label367.ForeColor = System.Drawing.Color.Green
        Me.Label367.Location = New System.Drawing.Point(19, 90)
        Me.Label367.Name = "Label367"
        Me.Label367.Size = New System.Drawing.Size(21, 22)
        Me.Label367.TabIndex = 1
        Me.Label367.Text = "0"
        '
        'Label366
        '
        Me.Label366.AutoSize = True
        Me.Label366.Location = New System.Drawing.Point(243, 90)
        Me.Label366.Name = "Label366"
        Me.Label366.Size = New System.Drawing.Size(35, 16)
        Me.Label366.TabIndex = 0
        Me.Label366.Text = "تلفن"
        '
        'PictureBox344
        '
        Me.PictureBox344.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox344.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox344.Image = My.Resources.Resources.search__v2
        Me.PictureBox344.Location = New System.Drawing.Point(128, 16)
        Me.PictureBox344.Name = "PictureBox344"
        Me.PictureBox344.Size = New System.Drawing.Size(32, 31)
        Me.PictureBox344.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox344.TabIndex = 27
        Me.PictureBox344.TabStop = False
        '
        'PictureBox336
        '
        Me.PictureBox336.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox336.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox336.Image = CType(resources.GetObject("PictureBox336.Image"), System.Drawing.Image)
        Me.PictureBox336.Location = New System.Drawing.Point(218, 55)
        Me.PictureBox336.Name = "PictureBox336"
        Me.PictureBox336.Size = New System.Drawing.Size(26, 26)
        Me.PictureBox336.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox336.TabIndex = 26
        Me.PictureBox336.TabStop = False
        '
        'PictureBox245
        '
        Me.PictureBox245.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox245.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox245.Image = CType(resources.GetObject("PictureBox245.Image"), System.Drawing.Image)
        Me.PictureBox245.Location = New System.Drawing.Point(217, 88)
        Me.PictureBox245.Name = "PictureBox245"
        Me.PictureBox245.Size = New System.Drawing.Size(26, 26)
        Me.PictureBox245.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox245.TabIndex = 23
        Me.PictureBox245.TabStop = False
        '
        'PictureBox147
        '
        Me.PictureBox147.Image = CType(resources.GetObject("PictureBox147.Image"), System.Drawing.Image)
        Me.PictureBox147.Location = New System.Drawing.Point(217, 24)
        Me.PictureBox147.Name = "PictureBox147"
        Me.PictureBox147.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox147.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox147.TabIndex = 7
        Me.PictureBox147.TabStop = False
        '
        'Button42
        '
        Me.Button42.BackgroundImage = My.Resources.Resources._001_45
        Me.Button42.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button42.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button42.ForeColor = System.Drawing.Color.Blue
        Me.Button42.Location = New System.Drawing.Point(68, 202)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(194, 35)
        Me.Button42.TabIndex = 22
        Me.Button42.Text = "افزودن یا تغییر عکس"
        Me.Button42.UseVisualStyleBackColor = True
        '
        'GroupBox39
        '
        Me.GroupBox39.BackgroundImage = My.Resources.Resources.debt_3
        Me.GroupBox39.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.GroupBox39.Controls.Add(Me.Button40)
        Me.GroupBox39.Controls.Add(Me.Label29)
        Me.GroupBox39.Controls.Add(Me.Label27)
        Me.GroupBox39.Controls.Add(Me.TextBox6)
        Me.GroupBox39.Controls.Add(Me.Label373)
        Me.GroupBox39.Controls.Add(Me.TextBox5)
        Me.GroupBox39.Controls.Add(Me.Button38)
        Me.GroupBox39.Controls.Add(Me.Label372)
        Me.GroupBox39.Controls.Add(Me.Label371)
        Me.GroupBox39.Controls.Add(Me.Label370)
        Me.GroupBox39.Controls.Add(Me.PictureBox150)
        Me.GroupBox39.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox39.Location = New System.Drawing.Point(416, 9)
        Me.GroupBox39.Name = "GroupBox39"
        Me.GroupBox39.Size = New System.Drawing.Size(289, 178)
        Me.GroupBox39.TabIndex = 1
        Me.GroupBox39.TabStop = False
        Me.GroupBox39.Text = "بدهکاری"
        '
        'Button40
        '
        Me.Button40.BackColor = System.Drawing.Color.Transparent
        Me.Button40.ForeColor = System.Drawing.Color.Blue
        Me.Button40.Location = New System.Drawing.Point(190, 136)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(88, 35)
        Me.Button40.TabIndex = 10
        Me.Button40.Text = "افزودن"
        Me.Button40.UseVisualStyleBackColor = False
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Location = New System.Drawing.Point(4, 111)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(41, 16)
        Me.Label29.TabIndex = 9
        Me.Label29.Text = "تومان"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label27.Location = New System.Drawing.Point(137, 114)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(144, 16)
        Me.Label27.TabIndex = 8
        Me.Label27.Text = "افزودن بدهی به میزان"
        '
        'TextBox6
        '
        Me.TextBox6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.ForeColor = System.Drawing.Color.Red
        Me.TextBox6.Location = New System.Drawing.Point(57, 108)
        Me.TextBox6.MaxLength = 7
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox6.Size = New System.Drawing.Size(77, 26)
        Me.TextBox6.TabIndex = 7
        Me.TextBox6.Text = "0"
        '
        'Label373
        '
        Me.Label373.AutoSize = True
        Me.Label373.BackColor = System.Drawing.Color.Transparent
        Me.Label373.Location = New System.Drawing.Point(4, 52)
        Me.Label373.Name = "Label373"
        Me.Label373.Size = New System.Drawing.Size(41, 16)
        Me.Label373.TabIndex = 5
        Me.Label373.Text = "تومان"
        '
        'TextBox5
        '
        Me.TextBox5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.ForeColor = System.Drawing.Color.Green
        Me.TextBox5.Location = New System.Drawing.Point(58, 49)
        Me.TextBox5.MaxLength = 7
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox5.Size = New System.Drawing.Size(77, 26)
        Me.TextBox5.TabIndex = 4
        Me.TextBox5.Text = "0"
        '
        'Button38
        '
        Me.Button38.BackColor = System.Drawing.Color.Transparent
        Me.Button38.ForeColor = System.Drawing.Color.Blue
        Me.Button38.Location = New System.Drawing.Point(190, 70)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(88, 34)
        Me.Button38.TabIndex = 3
        Me.Button38.Text = "پرداخت"
        Me.Button38.UseVisualStyleBackColor = False
        '
        'Label372
        '
        Me.Label372.AutoSize = True
        Me.Label372.BackColor = System.Drawing.Color.Transparent
        Me.Label372.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label372.Location = New System.Drawing.Point(135, 52)
        Me.Label372.Name = "Label372"
        Me.Label372.Size = New System.Drawing.Size(147, 16)
        Me.Label372.TabIndex = 2
        Me.Label372.Text = "پرداخت بدهی به میزان"
        '
        'Label371
        '
        Me.Label371.AutoSize = True
        Me.Label371.BackColor = System.Drawing.Color.Transparent
        Me.Label371.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label371.ForeColor = System.Drawing.Color.Red
        Me.Label371.Location = New System.Drawing.Point(56, 22)
        Me.Label371.Name = "Label371"
        Me.Label371.Size = New System.Drawing.Size(13, 18)
        Me.Label371.TabIndex = 1
        Me.Label371.Text = "-"
        '
        'Label370
        '
        Me.Label370.AutoSize = True
        Me.Label370.BackColor = System.Drawing.Color.Transparent
        Me.Label370.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label370.Location = New System.Drawing.Point(135, 28)
        Me.Label370.Name = "Label370"
        Me.Label370.Size = New System.Drawing.Size(91, 16)
        Me.Label370.TabIndex = 0
        Me.Label370.Text = "مبلغ بدهکاری"
        '
        'PictureBox150
        '
        Me.PictureBox150.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox150.Image = CType(resources.GetObject("PictureBox150.Image"), System.Drawing.Image)
        Me.PictureBox150.Location = New System.Drawing.Point(7, 16)
        Me.PictureBox150.Name = "PictureBox150"
        Me.PictureBox150.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox150.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox150.TabIndex = 6
        Me.PictureBox150.TabStop = False
        '
        'PictureBox152
        '
        Me.PictureBox152.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox152.Image = CType(resources.GetObject("PictureBox152.Image"), System.Drawing.Image)
        Me.PictureBox152.Location = New System.Drawing.Point(33, 271)
        Me.PictureBox152.Name = "PictureBox152"
        Me.PictureBox152.Size = New System.Drawing.Size(256, 193)
        Me.PictureBox152.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox152.TabIndex = 20
        Me.PictureBox152.TabStop = False
        '
        'PictureBox203
        '
        Me.PictureBox203.Image = CType(resources.GetObject("PictureBox203.Image"), System.Drawing.Image)
        Me.PictureBox203.Location = New System.Drawing.Point(8, 243)
        Me.PictureBox203.Name = "PictureBox203"
        Me.PictureBox203.Size = New System.Drawing.Size(304, 251)
        Me.PictureBox203.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox203.TabIndex = 21
        Me.PictureBox203.TabStop = False
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.LightGray
        Me.TabPage5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage5.Controls.Add(Me.Panel1)
        Me.TabPage5.Controls.Add(Me.GroupBox61)
        Me.TabPage5.Controls.Add(Me.GroupBox60)
        Me.TabPage5.Controls.Add(Me.GroupBox44)
        Me.TabPage5.Controls.Add(Me.GroupBox43)
        Me.TabPage5.Controls.Add(Me.GroupBox48)
        Me.TabPage5.Controls.Add(Me.GroupBox45)
        Me.TabPage5.Controls.Add(Me.GroupBox42)
        Me.TabPage5.Controls.Add(Me.PictureBox161)
        Me.TabPage5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TabPage5.Location = New System.Drawing.Point(4, 28)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(1142, 508)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "صندوق"
        '
        'Panel1
        '
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1129, 498)
        Me.Panel1.TabIndex = 39
        '
        'GroupBox61
        '
        Me.GroupBox61.BackColor = System.Drawing.Color.DarkGray
        Me.GroupBox61.Controls.Add(Me.GroupBox63)
        Me.GroupBox61.Controls.Add(Me.NumericUpDown1)
        Me.GroupBox61.Controls.Add(Me.Label505)
        Me.GroupBox61.Controls.Add(Me.GroupBox62)
        Me.GroupBox61.Controls.Add(Me.Label504)
        Me.GroupBox61.Controls.Add(Me.Label503)
        Me.GroupBox61.Controls.Add(Me.Label497)
        Me.GroupBox61.Controls.Add(Me.Label502)
        Me.GroupBox61.Controls.Add(Me.Label495)
        Me.GroupBox61.Controls.Add(Me.DateTimePicker4)
        Me.GroupBox61.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox61.Location = New System.Drawing.Point(10, 105)
        Me.GroupBox61.Name = "GroupBox61"
        Me.GroupBox61.Size = New System.Drawing.Size(272, 391)
        Me.GroupBox61.TabIndex = 0
        Me.GroupBox61.TabStop = False
        Me.GroupBox61.Text = "بازبینی صورت حساب ها"
        '
        'GroupBox63
        '
        Me.GroupBox63.Controls.Add(Me.Label521)
        Me.GroupBox63.Controls.Add(Me.PictureBox351)
        Me.GroupBox63.Controls.Add(Me.Label522)
        Me.GroupBox63.Location = New System.Drawing.Point(6, 22)
        Me.GroupBox63.Name = "GroupBox63"
        Me.GroupBox63.Size = New System.Drawing.Size(260, 366)
        Me.GroupBox63.TabIndex = 86
        Me.GroupBox63.TabStop = False
        Me.GroupBox63.Visible = False
        '
        'Label521
        '
        Me.Label521.AutoSize = True
        Me.Label521.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label521.Location = New System.Drawing.Point(145, 171)
        Me.Label521.Name = "Label521"
        Me.Label521.Size = New System.Drawing.Size(98, 19)
        Me.Label521.TabIndex = 85
        Me.Label521.Text = "کاربر گرامی :"
        '
        'PictureBox351
        '
        Me.PictureBox351.Image = My.Resources.Resources._001_50
        Me.PictureBox351.Location = New System.Drawing.Point(182, 85)
        Me.PictureBox351.Name = "PictureBox351"
        Me.PictureBox351.Size = New System.Drawing.Size(57, 60)
        Me.PictureBox351.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox351.TabIndex = 84
        Me.PictureBox351.TabStop = False
        '
        'Label522
        '
        Me.Label522.AutoSize = True
        Me.Label522.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label522.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label522.Location = New System.Drawing.Point(51, 202)
        Me.Label522.Name = "Label522"
        Me.Label522.Size = New System.Drawing.Size(191, 32)
        Me.Label522.TabIndex = 0
        Me.Label522.Text = "امکان استفاده از این قسمت فقط " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "در نسخه (حرفه ای)  موجود است"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.NumericUpDown1.ForeColor = System.Drawing.Color.Blue
        Me.NumericUpDown1.Location = New System.Drawing.Point(10, 80)
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(67, 29)
        Me.NumericUpDown1.TabIndex = 53
        '
        'Label505
        '
        Me.Label505.AutoSize = True
        Me.Label505.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label505.Location = New System.Drawing.Point(80, 85)
        Me.Label505.Name = "Label505"
        Me.Label505.Size = New System.Drawing.Size(178, 14)
        Me.Label505.TabIndex = 16
        Me.Label505.Text = "مشاهده صورت حساب شماره"
        '
        'GroupBox62
        '
        Me.GroupBox62.Controls.Add(Me.Label575)
        Me.GroupBox62.Controls.Add(Me.Label576)
        Me.GroupBox62.Controls.Add(Me.Label573)
        Me.GroupBox62.Controls.Add(Me.Label574)
        Me.GroupBox62.Controls.Add(Me.Label533)
        Me.GroupBox62.Controls.Add(Me.Label534)
        Me.GroupBox62.Controls.Add(Me.Label519)
        Me.GroupBox62.Controls.Add(Me.Label520)
        Me.GroupBox62.Controls.Add(Me.Label518)
        Me.GroupBox62.Controls.Add(Me.TextBox39)
        Me.GroupBox62.Controls.Add(Me.Label517)
        Me.GroupBox62.Controls.Add(Me.Label506)
        Me.GroupBox62.Controls.Add(Me.Label507)
        Me.GroupBox62.Controls.Add(Me.Label508)
        Me.GroupBox62.Controls.Add(Me.Label509)
        Me.GroupBox62.Controls.Add(Me.Label510)
        Me.GroupBox62.Controls.Add(Me.Label511)
        Me.GroupBox62.Controls.Add(Me.Label512)
        Me.GroupBox62.Controls.Add(Me.Label513)
        Me.GroupBox62.Controls.Add(Me.Label514)
        Me.GroupBox62.Controls.Add(Me.Label515)
        Me.GroupBox62.Controls.Add(Me.Label516)
        Me.GroupBox62.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox62.Location = New System.Drawing.Point(6, 107)
        Me.GroupBox62.Name = "GroupBox62"
        Me.GroupBox62.Size = New System.Drawing.Size(260, 289)
        Me.GroupBox62.TabIndex = 17
        Me.GroupBox62.TabStop = False
        Me.GroupBox62.Text = "جزییات صورتحساب"
        '
        'Label575
        '
        Me.Label575.AutoSize = True
        Me.Label575.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label575.ForeColor = System.Drawing.Color.Green
        Me.Label575.Location = New System.Drawing.Point(13, 20)
        Me.Label575.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label575.Name = "Label575"
        Me.Label575.Size = New System.Drawing.Size(11, 13)
        Me.Label575.TabIndex = 60
        Me.Label575.Text = "-"
        '
        'Label576
        '
        Me.Label576.AutoSize = True
        Me.Label576.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label576.ForeColor = System.Drawing.Color.White
        Me.Label576.Location = New System.Drawing.Point(198, 20)
        Me.Label576.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label576.Name = "Label576"
        Me.Label576.Size = New System.Drawing.Size(53, 13)
        Me.Label576.TabIndex = 59
        Me.Label576.Text = "مشخصات"
        '
        'Label573
        '
        Me.Label573.AutoSize = True
        Me.Label573.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label573.ForeColor = System.Drawing.Color.Green
        Me.Label573.Location = New System.Drawing.Point(13, 36)
        Me.Label573.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label573.Name = "Label573"
        Me.Label573.Size = New System.Drawing.Size(11, 13)
        Me.Label573.TabIndex = 58
        Me.Label573.Text = "-"
        '
        'Label574
        '
        Me.Label574.AutoSize = True
        Me.Label574.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label574.ForeColor = System.Drawing.Color.White
        Me.Label574.Location = New System.Drawing.Point(146, 37)
        Me.Label574.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label574.Name = "Label574"
        Me.Label574.Size = New System.Drawing.Size(104, 13)
        Me.Label574.TabIndex = 57
        Me.Label574.Text = "ساعت و دقیقه فاکتور"
        '
        'Label533
        '
        Me.Label533.AutoSize = True
        Me.Label533.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label533.ForeColor = System.Drawing.Color.Green
        Me.Label533.Location = New System.Drawing.Point(13, 92)
        Me.Label533.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label533.Name = "Label533"
        Me.Label533.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label533.Size = New System.Drawing.Size(12, 13)
        Me.Label533.TabIndex = 56
        Me.Label533.Text = "-"
        '
        'Label534
        '
        Me.Label534.AutoSize = True
        Me.Label534.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label534.ForeColor = System.Drawing.Color.White
        Me.Label534.Location = New System.Drawing.Point(182, 92)
        Me.Label534.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label534.Name = "Label534"
        Me.Label534.Size = New System.Drawing.Size(68, 13)
        Me.Label534.TabIndex = 55
        Me.Label534.Text = "مدت استفاده"
        '
        'Label519
        '
        Me.Label519.AutoSize = True
        Me.Label519.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label519.ForeColor = System.Drawing.Color.White
        Me.Label519.Location = New System.Drawing.Point(192, 189)
        Me.Label519.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label519.Name = "Label519"
        Me.Label519.Size = New System.Drawing.Size(58, 13)
        Me.Label519.TabIndex = 54
        Me.Label519.Text = "نوع پرداخت"
        '
        'Label520
        '
        Me.Label520.AutoSize = True
        Me.Label520.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label520.ForeColor = System.Drawing.Color.Green
        Me.Label520.Location = New System.Drawing.Point(13, 187)
        Me.Label520.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label520.Name = "Label520"
        Me.Label520.Size = New System.Drawing.Size(12, 13)
        Me.Label520.TabIndex = 53
        Me.Label520.Text = "-"
        '
        'Label518
        '
        Me.Label518.AutoSize = True
        Me.Label518.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label518.ForeColor = System.Drawing.Color.Blue
        Me.Label518.Location = New System.Drawing.Point(84, 203)
        Me.Label518.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label518.Name = "Label518"
        Me.Label518.Size = New System.Drawing.Size(93, 13)
        Me.Label518.TabIndex = 52
        Me.Label518.Text = "جزییات خدمات ویژه"
        '
        'TextBox39
        '
        Me.TextBox39.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox39.Location = New System.Drawing.Point(4, 219)
        Me.TextBox39.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox39.Multiline = True
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.ReadOnly = True
        Me.TextBox39.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox39.Size = New System.Drawing.Size(249, 62)
        Me.TextBox39.TabIndex = 51
        Me.TextBox39.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label517
        '
        Me.Label517.AutoSize = True
        Me.Label517.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label517.ForeColor = System.Drawing.Color.Green
        Me.Label517.Location = New System.Drawing.Point(13, 128)
        Me.Label517.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label517.Name = "Label517"
        Me.Label517.Size = New System.Drawing.Size(12, 13)
        Me.Label517.TabIndex = 50
        Me.Label517.Text = "-"
        '
        'Label506
        '
        Me.Label506.AutoSize = True
        Me.Label506.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label506.ForeColor = System.Drawing.Color.Green
        Me.Label506.Location = New System.Drawing.Point(13, 73)
        Me.Label506.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label506.Name = "Label506"
        Me.Label506.Size = New System.Drawing.Size(12, 13)
        Me.Label506.TabIndex = 49
        Me.Label506.Text = "-"
        '
        'Label507
        '
        Me.Label507.AutoSize = True
        Me.Label507.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label507.ForeColor = System.Drawing.Color.White
        Me.Label507.Location = New System.Drawing.Point(135, 72)
        Me.Label507.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label507.Name = "Label507"
        Me.Label507.Size = New System.Drawing.Size(115, 13)
        Me.Label507.TabIndex = 48
        Me.Label507.Text = "تعداد نفرات - حالت بازی"
        '
        'Label508
        '
        Me.Label508.AutoSize = True
        Me.Label508.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label508.ForeColor = System.Drawing.Color.Green
        Me.Label508.Location = New System.Drawing.Point(13, 148)
        Me.Label508.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label508.Name = "Label508"
        Me.Label508.Size = New System.Drawing.Size(12, 13)
        Me.Label508.TabIndex = 47
        Me.Label508.Text = "-"
        '
        'Label509
        '
        Me.Label509.AutoSize = True
        Me.Label509.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label509.ForeColor = System.Drawing.Color.White
        Me.Label509.Location = New System.Drawing.Point(128, 152)
        Me.Label509.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label509.Name = "Label509"
        Me.Label509.Size = New System.Drawing.Size(122, 13)
        Me.Label509.TabIndex = 46
        Me.Label509.Text = "جا به جایی از کنسول قبل"
        '
        'Label510
        '
        Me.Label510.AutoSize = True
        Me.Label510.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label510.ForeColor = System.Drawing.Color.White
        Me.Label510.Location = New System.Drawing.Point(188, 169)
        Me.Label510.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label510.Name = "Label510"
        Me.Label510.Size = New System.Drawing.Size(62, 13)
        Me.Label510.TabIndex = 45
        Me.Label510.Text = "قابل پرداخت"
        '
        'Label511
        '
        Me.Label511.AutoSize = True
        Me.Label511.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label511.ForeColor = System.Drawing.Color.Green
        Me.Label511.Location = New System.Drawing.Point(13, 53)
        Me.Label511.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label511.Name = "Label511"
        Me.Label511.Size = New System.Drawing.Size(12, 13)
        Me.Label511.TabIndex = 44
        Me.Label511.Text = "-"
        '
        'Label512
        '
        Me.Label512.AutoSize = True
        Me.Label512.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label512.ForeColor = System.Drawing.Color.White
        Me.Label512.Location = New System.Drawing.Point(210, 54)
        Me.Label512.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label512.Name = "Label512"
        Me.Label512.Size = New System.Drawing.Size(40, 13)
        Me.Label512.TabIndex = 43
        Me.Label512.Text = "کنسول"
        '
        'Label513
        '
        Me.Label513.AutoSize = True
        Me.Label513.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label513.ForeColor = System.Drawing.Color.White
        Me.Label513.Location = New System.Drawing.Point(181, 111)
        Me.Label513.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label513.Name = "Label513"
        Me.Label513.Size = New System.Drawing.Size(69, 13)
        Me.Label513.TabIndex = 42
        Me.Label513.Text = "هزینه کنسول"
        '
        'Label514
        '
        Me.Label514.AutoSize = True
        Me.Label514.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label514.ForeColor = System.Drawing.Color.Green
        Me.Label514.Location = New System.Drawing.Point(13, 167)
        Me.Label514.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label514.Name = "Label514"
        Me.Label514.Size = New System.Drawing.Size(12, 13)
        Me.Label514.TabIndex = 41
        Me.Label514.Text = "-"
        '
        'Label515
        '
        Me.Label515.AutoSize = True
        Me.Label515.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label515.ForeColor = System.Drawing.Color.Green
        Me.Label515.Location = New System.Drawing.Point(13, 110)
        Me.Label515.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label515.Name = "Label515"
        Me.Label515.Size = New System.Drawing.Size(12, 13)
        Me.Label515.TabIndex = 39
        Me.Label515.Text = "-"
        '
        'Label516
        '
        Me.Label516.AutoSize = True
        Me.Label516.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label516.ForeColor = System.Drawing.Color.White
        Me.Label516.Location = New System.Drawing.Point(191, 132)
        Me.Label516.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label516.Name = "Label516"
        Me.Label516.Size = New System.Drawing.Size(59, 13)
        Me.Label516.TabIndex = 40
        Me.Label516.Text = "خدمات ویژه"
        '
        'Label504
        '
        Me.Label504.AutoSize = True
        Me.Label504.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label504.ForeColor = System.Drawing.Color.Green
        Me.Label504.Location = New System.Drawing.Point(89, 57)
        Me.Label504.Name = "Label504"
        Me.Label504.Size = New System.Drawing.Size(14, 19)
        Me.Label504.TabIndex = 14
        Me.Label504.Text = "-"
        '
        'Label503
        '
        Me.Label503.AutoSize = True
        Me.Label503.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label503.ForeColor = System.Drawing.Color.Green
        Me.Label503.Location = New System.Drawing.Point(161, 57)
        Me.Label503.Name = "Label503"
        Me.Label503.Size = New System.Drawing.Size(18, 19)
        Me.Label503.TabIndex = 13
        Me.Label503.Text = "1"
        '
        'Label497
        '
        Me.Label497.AutoSize = True
        Me.Label497.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label497.Location = New System.Drawing.Point(136, 57)
        Me.Label497.Name = "Label497"
        Me.Label497.Size = New System.Drawing.Size(16, 16)
        Me.Label497.TabIndex = 12
        Me.Label497.Text = "تا"
        '
        'Label502
        '
        Me.Label502.AutoSize = True
        Me.Label502.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label502.Location = New System.Drawing.Point(196, 57)
        Me.Label502.Name = "Label502"
        Me.Label502.Size = New System.Drawing.Size(63, 16)
        Me.Label502.TabIndex = 11
        Me.Label502.Text = "از شماره"
        '
        'Label495
        '
        Me.Label495.AutoSize = True
        Me.Label495.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label495.Location = New System.Drawing.Point(223, 28)
        Me.Label495.Name = "Label495"
        Me.Label495.Size = New System.Drawing.Size(36, 16)
        Me.Label495.TabIndex = 10
        Me.Label495.Text = "تاریخ"
        '
        'DateTimePicker4
        '
        Me.DateTimePicker4.CalendarTitleBackColor = System.Drawing.SystemColors.ControlText
        Me.DateTimePicker4.CalendarTitleForeColor = System.Drawing.Color.Blue
        Me.DateTimePicker4.CustomFormat = "yy/MM/dd"
        Me.DateTimePicker4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker4.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker4.Location = New System.Drawing.Point(78, 22)
        Me.DateTimePicker4.Name = "DateTimePicker4"
        Me.DateTimePicker4.Size = New System.Drawing.Size(112, 26)
        Me.DateTimePicker4.TabIndex = 9
        '
        'GroupBox60
        '
        Me.GroupBox60.Controls.Add(Me.Label531)
        Me.GroupBox60.Controls.Add(Me.Label532)
        Me.GroupBox60.Controls.Add(Me.Label529)
        Me.GroupBox60.Controls.Add(Me.Label530)
        Me.GroupBox60.Controls.Add(Me.Label527)
        Me.GroupBox60.Controls.Add(Me.Label528)
        Me.GroupBox60.Controls.Add(Me.Label525)
        Me.GroupBox60.Controls.Add(Me.Label526)
        Me.GroupBox60.Controls.Add(Me.Label463)
        Me.GroupBox60.Controls.Add(Me.Label462)
        Me.GroupBox60.Controls.Add(Me.Label461)
        Me.GroupBox60.Controls.Add(Me.Label457)
        Me.GroupBox60.Controls.Add(Me.Label459)
        Me.GroupBox60.Controls.Add(Me.Label460)
        Me.GroupBox60.Controls.Add(Me.Label458)
        Me.GroupBox60.Controls.Add(Me.Label455)
        Me.GroupBox60.Controls.Add(Me.Label456)
        Me.GroupBox60.Controls.Add(Me.Label453)
        Me.GroupBox60.Controls.Add(Me.Label451)
        Me.GroupBox60.Controls.Add(Me.Label452)
        Me.GroupBox60.Controls.Add(Me.Label454)
        Me.GroupBox60.Controls.Add(Me.Label447)
        Me.GroupBox60.Controls.Add(Me.Label448)
        Me.GroupBox60.Controls.Add(Me.Label449)
        Me.GroupBox60.Controls.Add(Me.Label446)
        Me.GroupBox60.Controls.Add(Me.Label445)
        Me.GroupBox60.Controls.Add(Me.Label450)
        Me.GroupBox60.Controls.Add(Me.Button51)
        Me.GroupBox60.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox60.Location = New System.Drawing.Point(288, 111)
        Me.GroupBox60.Name = "GroupBox60"
        Me.GroupBox60.Size = New System.Drawing.Size(265, 385)
        Me.GroupBox60.TabIndex = 11
        Me.GroupBox60.TabStop = False
        Me.GroupBox60.Text = "گزارش تفکیکی کارکرد کنسول ها"
        '
        'Label531
        '
        Me.Label531.AutoSize = True
        Me.Label531.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label531.ForeColor = System.Drawing.Color.Green
        Me.Label531.Location = New System.Drawing.Point(142, 327)
        Me.Label531.Name = "Label531"
        Me.Label531.Size = New System.Drawing.Size(18, 19)
        Me.Label531.TabIndex = 35
        Me.Label531.Text = "0"
        '
        'Label532
        '
        Me.Label532.AutoSize = True
        Me.Label532.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label532.Location = New System.Drawing.Point(24, 326)
        Me.Label532.Name = "Label532"
        Me.Label532.Size = New System.Drawing.Size(14, 16)
        Me.Label532.TabIndex = 34
        Me.Label532.Text = "-"
        '
        'Label529
        '
        Me.Label529.AutoSize = True
        Me.Label529.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label529.ForeColor = System.Drawing.Color.Green
        Me.Label529.Location = New System.Drawing.Point(142, 305)
        Me.Label529.Name = "Label529"
        Me.Label529.Size = New System.Drawing.Size(18, 19)
        Me.Label529.TabIndex = 33
        Me.Label529.Text = "0"
        '
        'Label530
        '
        Me.Label530.AutoSize = True
        Me.Label530.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label530.Location = New System.Drawing.Point(24, 303)
        Me.Label530.Name = "Label530"
        Me.Label530.Size = New System.Drawing.Size(14, 16)
        Me.Label530.TabIndex = 32
        Me.Label530.Text = "-"
        '
        'Label527
        '
        Me.Label527.AutoSize = True
        Me.Label527.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label527.ForeColor = System.Drawing.Color.Green
        Me.Label527.Location = New System.Drawing.Point(142, 282)
        Me.Label527.Name = "Label527"
        Me.Label527.Size = New System.Drawing.Size(18, 19)
        Me.Label527.TabIndex = 31
        Me.Label527.Text = "0"
        '
        'Label528
        '
        Me.Label528.AutoSize = True
        Me.Label528.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label528.Location = New System.Drawing.Point(24, 281)
        Me.Label528.Name = "Label528"
        Me.Label528.Size = New System.Drawing.Size(14, 16)
        Me.Label528.TabIndex = 30
        Me.Label528.Text = "-"
        '
        'Label525
        '
        Me.Label525.AutoSize = True
        Me.Label525.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label525.ForeColor = System.Drawing.Color.Green
        Me.Label525.Location = New System.Drawing.Point(142, 259)
        Me.Label525.Name = "Label525"
        Me.Label525.Size = New System.Drawing.Size(18, 19)
        Me.Label525.TabIndex = 29
        Me.Label525.Text = "0"
        '
        'Label526
        '
        Me.Label526.AutoSize = True
        Me.Label526.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label526.Location = New System.Drawing.Point(24, 258)
        Me.Label526.Name = "Label526"
        Me.Label526.Size = New System.Drawing.Size(14, 16)
        Me.Label526.TabIndex = 28
        Me.Label526.Text = "-"
        '
        'Label463
        '
        Me.Label463.AutoSize = True
        Me.Label463.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label463.ForeColor = System.Drawing.Color.Blue
        Me.Label463.Location = New System.Drawing.Point(240, 27)
        Me.Label463.Name = "Label463"
        Me.Label463.Size = New System.Drawing.Size(14, 13)
        Me.Label463.TabIndex = 26
        Me.Label463.Text = "از"
        '
        'Label462
        '
        Me.Label462.AutoSize = True
        Me.Label462.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label462.ForeColor = System.Drawing.Color.Blue
        Me.Label462.Location = New System.Drawing.Point(198, 48)
        Me.Label462.Name = "Label462"
        Me.Label462.Size = New System.Drawing.Size(57, 13)
        Me.Label462.TabIndex = 25
        Me.Label462.Text = "تا این لحظه"
        '
        'Label461
        '
        Me.Label461.AutoSize = True
        Me.Label461.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label461.ForeColor = System.Drawing.Color.Blue
        Me.Label461.Location = New System.Drawing.Point(24, 27)
        Me.Label461.Name = "Label461"
        Me.Label461.Size = New System.Drawing.Size(13, 18)
        Me.Label461.TabIndex = 24
        Me.Label461.Text = "-"
        '
        'Label457
        '
        Me.Label457.AutoSize = True
        Me.Label457.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label457.ForeColor = System.Drawing.Color.Green
        Me.Label457.Location = New System.Drawing.Point(142, 235)
        Me.Label457.Name = "Label457"
        Me.Label457.Size = New System.Drawing.Size(18, 19)
        Me.Label457.TabIndex = 23
        Me.Label457.Text = "0"
        '
        'Label459
        '
        Me.Label459.AutoSize = True
        Me.Label459.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label459.Location = New System.Drawing.Point(24, 234)
        Me.Label459.Name = "Label459"
        Me.Label459.Size = New System.Drawing.Size(26, 16)
        Me.Label459.TabIndex = 21
        Me.Label459.Text = "VR"
        '
        'Label460
        '
        Me.Label460.AutoSize = True
        Me.Label460.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label460.Location = New System.Drawing.Point(24, 208)
        Me.Label460.Name = "Label460"
        Me.Label460.Size = New System.Drawing.Size(63, 16)
        Me.Label460.TabIndex = 20
        Me.Label460.Text = "پینگ پنگ"
        '
        'Label458
        '
        Me.Label458.AutoSize = True
        Me.Label458.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label458.ForeColor = System.Drawing.Color.Green
        Me.Label458.Location = New System.Drawing.Point(142, 212)
        Me.Label458.Name = "Label458"
        Me.Label458.Size = New System.Drawing.Size(18, 19)
        Me.Label458.TabIndex = 22
        Me.Label458.Text = "0"
        '
        'Label455
        '
        Me.Label455.AutoSize = True
        Me.Label455.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label455.Location = New System.Drawing.Point(24, 183)
        Me.Label455.Name = "Label455"
        Me.Label455.Size = New System.Drawing.Size(89, 16)
        Me.Label455.TabIndex = 17
        Me.Label455.Text = "فوتبال دستی"
        '
        'Label456
        '
        Me.Label456.AutoSize = True
        Me.Label456.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label456.Location = New System.Drawing.Point(24, 161)
        Me.Label456.Name = "Label456"
        Me.Label456.Size = New System.Drawing.Size(44, 16)
        Me.Label456.TabIndex = 16
        Me.Label456.Text = "بیلیارد"
        '
        'Label453
        '
        Me.Label453.AutoSize = True
        Me.Label453.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label453.ForeColor = System.Drawing.Color.Green
        Me.Label453.Location = New System.Drawing.Point(142, 186)
        Me.Label453.Name = "Label453"
        Me.Label453.Size = New System.Drawing.Size(18, 19)
        Me.Label453.TabIndex = 19
        Me.Label453.Text = "0"
        '
        'Label451
        '
        Me.Label451.AutoSize = True
        Me.Label451.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label451.Location = New System.Drawing.Point(24, 136)
        Me.Label451.Name = "Label451"
        Me.Label451.Size = New System.Drawing.Size(33, 16)
        Me.Label451.TabIndex = 13
        Me.Label451.Text = "One"
        '
        'Label452
        '
        Me.Label452.AutoSize = True
        Me.Label452.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label452.Location = New System.Drawing.Point(24, 111)
        Me.Label452.Name = "Label452"
        Me.Label452.Size = New System.Drawing.Size(68, 16)
        Me.Label452.TabIndex = 12
        Me.Label452.Text = "Xbox 360"
        '
        'Label454
        '
        Me.Label454.AutoSize = True
        Me.Label454.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label454.ForeColor = System.Drawing.Color.Green
        Me.Label454.Location = New System.Drawing.Point(142, 161)
        Me.Label454.Name = "Label454"
        Me.Label454.Size = New System.Drawing.Size(18, 19)
        Me.Label454.TabIndex = 18
        Me.Label454.Text = "0"
        '
        'Label447
        '
        Me.Label447.AutoSize = True
        Me.Label447.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label447.Location = New System.Drawing.Point(24, 86)
        Me.Label447.Name = "Label447"
        Me.Label447.Size = New System.Drawing.Size(36, 16)
        Me.Label447.TabIndex = 9
        Me.Label447.Text = "PS 4"
        '
        'Label448
        '
        Me.Label448.AutoSize = True
        Me.Label448.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label448.Location = New System.Drawing.Point(24, 65)
        Me.Label448.Name = "Label448"
        Me.Label448.Size = New System.Drawing.Size(36, 16)
        Me.Label448.TabIndex = 8
        Me.Label448.Text = "PS 3"
        '
        'Label449
        '
        Me.Label449.AutoSize = True
        Me.Label449.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label449.ForeColor = System.Drawing.Color.Green
        Me.Label449.Location = New System.Drawing.Point(142, 136)
        Me.Label449.Name = "Label449"
        Me.Label449.Size = New System.Drawing.Size(18, 19)
        Me.Label449.TabIndex = 15
        Me.Label449.Text = "0"
        '
        'Label446
        '
        Me.Label446.AutoSize = True
        Me.Label446.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label446.ForeColor = System.Drawing.Color.Green
        Me.Label446.Location = New System.Drawing.Point(142, 65)
        Me.Label446.Name = "Label446"
        Me.Label446.Size = New System.Drawing.Size(18, 19)
        Me.Label446.TabIndex = 10
        Me.Label446.Text = "0"
        '
        'Label445
        '
        Me.Label445.AutoSize = True
        Me.Label445.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label445.ForeColor = System.Drawing.Color.Green
        Me.Label445.Location = New System.Drawing.Point(142, 86)
        Me.Label445.Name = "Label445"
        Me.Label445.Size = New System.Drawing.Size(18, 19)
        Me.Label445.TabIndex = 11
        Me.Label445.Text = "0"
        '
        'Label450
        '
        Me.Label450.AutoSize = True
        Me.Label450.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label450.ForeColor = System.Drawing.Color.Green
        Me.Label450.Location = New System.Drawing.Point(142, 111)
        Me.Label450.Name = "Label450"
        Me.Label450.Size = New System.Drawing.Size(18, 19)
        Me.Label450.TabIndex = 14
        Me.Label450.Text = "0"
        '
        'Button51
        '
        Me.Button51.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button51.ForeColor = System.Drawing.Color.Red
        Me.Button51.Image = My.Resources.Resources.reset
        Me.Button51.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button51.Location = New System.Drawing.Point(15, 349)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(231, 30)
        Me.Button51.TabIndex = 27
        Me.Button51.Text = "بازنشانی - ریست گزارش تفکیکی"
        Me.Button51.UseVisualStyleBackColor = True
        '
        'GroupBox44
        '
        Me.GroupBox44.Controls.Add(Me.Label394)
        Me.GroupBox44.Controls.Add(Me.Label393)
        Me.GroupBox44.Controls.Add(Me.DateTimePicker2)
        Me.GroupBox44.Controls.Add(Me.Label381)
        Me.GroupBox44.Controls.Add(Me.Label378)
        Me.GroupBox44.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox44.Controls.Add(Me.Label382)
        Me.GroupBox44.Controls.Add(Me.Label379)
        Me.GroupBox44.Controls.Add(Me.Button55)
        Me.GroupBox44.Controls.Add(Me.PictureBox158)
        Me.GroupBox44.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox44.Location = New System.Drawing.Point(559, 311)
        Me.GroupBox44.Name = "GroupBox44"
        Me.GroupBox44.Size = New System.Drawing.Size(256, 185)
        Me.GroupBox44.TabIndex = 2
        Me.GroupBox44.TabStop = False
        Me.GroupBox44.Text = "حساب بر اساس تاریخ"
        '
        'Label394
        '
        Me.Label394.AutoSize = True
        Me.Label394.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label394.ForeColor = System.Drawing.Color.Green
        Me.Label394.Location = New System.Drawing.Point(36, 129)
        Me.Label394.Name = "Label394"
        Me.Label394.Size = New System.Drawing.Size(18, 19)
        Me.Label394.TabIndex = 13
        Me.Label394.Text = "0"
        '
        'Label393
        '
        Me.Label393.AutoSize = True
        Me.Label393.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label393.ForeColor = System.Drawing.Color.Green
        Me.Label393.Location = New System.Drawing.Point(36, 103)
        Me.Label393.Name = "Label393"
        Me.Label393.Size = New System.Drawing.Size(18, 19)
        Me.Label393.TabIndex = 12
        Me.Label393.Text = "0"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.CalendarForeColor = System.Drawing.Color.Blue
        Me.DateTimePicker2.CustomFormat = "M/dd"
        Me.DateTimePicker2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker2.Location = New System.Drawing.Point(19, 47)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(75, 26)
        Me.DateTimePicker2.TabIndex = 11
        '
        'Label381
        '
        Me.Label381.AutoSize = True
        Me.Label381.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label381.Location = New System.Drawing.Point(109, 54)
        Me.Label381.Name = "Label381"
        Me.Label381.Size = New System.Drawing.Size(17, 19)
        Me.Label381.TabIndex = 10
        Me.Label381.Text = "تا"
        '
        'Label378
        '
        Me.Label378.AutoSize = True
        Me.Label378.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label378.Location = New System.Drawing.Point(209, 54)
        Me.Label378.Name = "Label378"
        Me.Label378.Size = New System.Drawing.Size(18, 16)
        Me.Label378.TabIndex = 9
        Me.Label378.Text = "از"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CalendarTitleBackColor = System.Drawing.SystemColors.ControlText
        Me.DateTimePicker1.CalendarTitleForeColor = System.Drawing.Color.Blue
        Me.DateTimePicker1.CustomFormat = "M/dd"
        Me.DateTimePicker1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1.Location = New System.Drawing.Point(130, 48)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(73, 26)
        Me.DateTimePicker1.TabIndex = 8
        '
        'Label382
        '
        Me.Label382.AutoSize = True
        Me.Label382.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label382.Location = New System.Drawing.Point(156, 125)
        Me.Label382.Name = "Label382"
        Me.Label382.Size = New System.Drawing.Size(71, 16)
        Me.Label382.TabIndex = 7
        Me.Label382.Text = "بستانکاری"
        '
        'Label379
        '
        Me.Label379.AutoSize = True
        Me.Label379.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label379.Location = New System.Drawing.Point(145, 103)
        Me.Label379.Name = "Label379"
        Me.Label379.Size = New System.Drawing.Size(88, 16)
        Me.Label379.TabIndex = 6
        Me.Label379.Text = "دریافت نقدی "
        '
        'Button55
        '
        Me.Button55.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button55.ForeColor = System.Drawing.Color.Red
        Me.Button55.Image = My.Resources.Resources.reset
        Me.Button55.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button55.Location = New System.Drawing.Point(6, 151)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(244, 30)
        Me.Button55.TabIndex = 28
        Me.Button55.Text = "پاک کردن حساب صندوق در بازه انتخابی"
        Me.Button55.UseVisualStyleBackColor = True
        '
        'PictureBox158
        '
        Me.PictureBox158.Image = CType(resources.GetObject("PictureBox158.Image"), System.Drawing.Image)
        Me.PictureBox158.Location = New System.Drawing.Point(19, 17)
        Me.PictureBox158.Name = "PictureBox158"
        Me.PictureBox158.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox158.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox158.TabIndex = 14
        Me.PictureBox158.TabStop = False
        '
        'GroupBox43
        '
        Me.GroupBox43.Controls.Add(Me.Label390)
        Me.GroupBox43.Controls.Add(Me.Label389)
        Me.GroupBox43.Controls.Add(Me.Label386)
        Me.GroupBox43.Controls.Add(Me.Label385)
        Me.GroupBox43.Controls.Add(Me.PictureBox164)
        Me.GroupBox43.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox43.Location = New System.Drawing.Point(559, 109)
        Me.GroupBox43.Name = "GroupBox43"
        Me.GroupBox43.Size = New System.Drawing.Size(240, 183)
        Me.GroupBox43.TabIndex = 4
        Me.GroupBox43.TabStop = False
        Me.GroupBox43.Text = "حساب دیروز"
        '
        'Label390
        '
        Me.Label390.AutoSize = True
        Me.Label390.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label390.ForeColor = System.Drawing.Color.Green
        Me.Label390.Location = New System.Drawing.Point(26, 57)
        Me.Label390.Name = "Label390"
        Me.Label390.Size = New System.Drawing.Size(18, 19)
        Me.Label390.TabIndex = 7
        Me.Label390.Text = "0"
        '
        'Label389
        '
        Me.Label389.AutoSize = True
        Me.Label389.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label389.ForeColor = System.Drawing.Color.Green
        Me.Label389.Location = New System.Drawing.Point(26, 34)
        Me.Label389.Name = "Label389"
        Me.Label389.Size = New System.Drawing.Size(18, 19)
        Me.Label389.TabIndex = 6
        Me.Label389.Text = "0"
        '
        'Label386
        '
        Me.Label386.AutoSize = True
        Me.Label386.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label386.Location = New System.Drawing.Point(151, 34)
        Me.Label386.Name = "Label386"
        Me.Label386.Size = New System.Drawing.Size(84, 16)
        Me.Label386.TabIndex = 4
        Me.Label386.Text = "دریافت نقدی"
        '
        'Label385
        '
        Me.Label385.AutoSize = True
        Me.Label385.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label385.Location = New System.Drawing.Point(158, 57)
        Me.Label385.Name = "Label385"
        Me.Label385.Size = New System.Drawing.Size(71, 16)
        Me.Label385.TabIndex = 5
        Me.Label385.Text = "بستانکاری"
        '
        'PictureBox164
        '
        Me.PictureBox164.Image = CType(resources.GetObject("PictureBox164.Image"), System.Drawing.Image)
        Me.PictureBox164.Location = New System.Drawing.Point(67, 84)
        Me.PictureBox164.Name = "PictureBox164"
        Me.PictureBox164.Size = New System.Drawing.Size(92, 93)
        Me.PictureBox164.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox164.TabIndex = 8
        Me.PictureBox164.TabStop = False
        '
        'GroupBox48
        '
        Me.GroupBox48.Controls.Add(Me.ListBox5)
        Me.GroupBox48.Controls.Add(Me.Button43)
        Me.GroupBox48.Controls.Add(Me.Label411)
        Me.GroupBox48.Controls.Add(Me.Label410)
        Me.GroupBox48.Controls.Add(Me.TextBox7)
        Me.GroupBox48.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox48.Location = New System.Drawing.Point(10, 5)
        Me.GroupBox48.Name = "GroupBox48"
        Me.GroupBox48.Size = New System.Drawing.Size(1112, 95)
        Me.GroupBox48.TabIndex = 11
        Me.GroupBox48.TabStop = False
        Me.GroupBox48.Text = "برداشت از صندوق"
        '
        'ListBox5
        '
        Me.ListBox5.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))

    End Sub
End Class
