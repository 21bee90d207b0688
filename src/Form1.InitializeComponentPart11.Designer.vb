Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ListBox5.ForeColor = System.Drawing.Color.Red
        Me.ListBox5.FormattingEnabled = True
        Me.ListBox5.ItemHeight = 17
        Me.ListBox5.Location = New System.Drawing.Point(10, 20)
        Me.ListBox5.Name = "ListBox5"
        Me.ListBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox5.Size = New System.Drawing.Size(590, 72)
        Me.ListBox5.TabIndex = 4
        '
        'Button43
        '
        Me.Button43.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button43.ForeColor = System.Drawing.Color.Red
        Me.Button43.Image = My.Resources.Resources.wallet
        Me.Button43.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button43.Location = New System.Drawing.Point(616, 32)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(160, 36)
        Me.Button43.TabIndex = 3
        Me.Button43.Text = "ثبت برداشت"
        Me.Button43.UseVisualStyleBackColor = True
        '
        'Label411
        '
        Me.Label411.AutoSize = True
        Me.Label411.Location = New System.Drawing.Point(786, 42)
        Me.Label411.Name = "Label411"
        Me.Label411.Size = New System.Drawing.Size(41, 16)
        Me.Label411.TabIndex = 2
        Me.Label411.Text = "تومان"
        '
        'Label410
        '
        Me.Label410.AutoSize = True
        Me.Label410.Location = New System.Drawing.Point(990, 42)
        Me.Label410.Name = "Label410"
        Me.Label410.Size = New System.Drawing.Size(110, 16)
        Me.Label410.TabIndex = 0
        Me.Label410.Text = "مبلغ برداشتی"
        '
        'TextBox7
        '
        Me.TextBox7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.ForeColor = System.Drawing.Color.Red
        Me.TextBox7.Location = New System.Drawing.Point(833, 38)
        Me.TextBox7.MaxLength = 9
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox7.Size = New System.Drawing.Size(150, 26)
        Me.TextBox7.TabIndex = 1
        Me.TextBox7.Text = "0"
        '
        'GroupBox45
        '
        Me.GroupBox45.Controls.Add(Me.Label392)
        Me.GroupBox45.Controls.Add(Me.Label391)
        Me.GroupBox45.Controls.Add(Me.ListBox3)
        Me.GroupBox45.Controls.Add(Me.Label384)
        Me.GroupBox45.Controls.Add(Me.Label383)
        Me.GroupBox45.Controls.Add(Me.PictureBox157)
        Me.GroupBox45.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox45.Location = New System.Drawing.Point(821, 298)
        Me.GroupBox45.Name = "GroupBox45"
        Me.GroupBox45.Size = New System.Drawing.Size(301, 198)
        Me.GroupBox45.TabIndex = 3
        Me.GroupBox45.TabStop = False
        Me.GroupBox45.Text = "بدهکاران"
        '
        'Label392
        '
        Me.Label392.AutoSize = True
        Me.Label392.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label392.ForeColor = System.Drawing.Color.Red
        Me.Label392.Location = New System.Drawing.Point(150, 57)
        Me.Label392.Name = "Label392"
        Me.Label392.Size = New System.Drawing.Size(18, 19)
        Me.Label392.TabIndex = 3
        Me.Label392.Text = "0"
        '
        'Label391
        '
        Me.Label391.AutoSize = True
        Me.Label391.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label391.ForeColor = System.Drawing.Color.Red
        Me.Label391.Location = New System.Drawing.Point(150, 30)
        Me.Label391.Name = "Label391"
        Me.Label391.Size = New System.Drawing.Size(18, 19)
        Me.Label391.TabIndex = 2
        Me.Label391.Text = "0"
        '
        'ListBox3
        '
        Me.ListBox3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ListBox3.ForeColor = System.Drawing.Color.Red
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.ItemHeight = 16
        Me.ListBox3.Location = New System.Drawing.Point(10, 24)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(130, 164)
        Me.ListBox3.TabIndex = 4
        '
        'Label384
        '
        Me.Label384.AutoSize = True
        Me.Label384.Location = New System.Drawing.Point(209, 57)
        Me.Label384.Name = "Label384"
        Me.Label384.Size = New System.Drawing.Size(80, 16)
        Me.Label384.TabIndex = 1
        Me.Label384.Text = "جمع بدهی ها"
        '
        'Label383
        '
        Me.Label383.AutoSize = True
        Me.Label383.Location = New System.Drawing.Point(196, 30)
        Me.Label383.Name = "Label383"
        Me.Label383.Size = New System.Drawing.Size(93, 16)
        Me.Label383.TabIndex = 0
        Me.Label383.Text = "تعداد بدهکاران"
        '
        'PictureBox157
        '
        Me.PictureBox157.Image = My.Resources.Resources.debt_256
        Me.PictureBox157.Location = New System.Drawing.Point(180, 95)
        Me.PictureBox157.Name = "PictureBox157"
        Me.PictureBox157.Size = New System.Drawing.Size(92, 93)
        Me.PictureBox157.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox157.TabIndex = 5
        Me.PictureBox157.TabStop = False
        '
        'GroupBox42
        '
        Me.GroupBox42.Controls.Add(Me.Label388)
        Me.GroupBox42.Controls.Add(Me.Label387)
        Me.GroupBox42.Controls.Add(Me.Label380)
        Me.GroupBox42.Controls.Add(Me.Label377)
        Me.GroupBox42.Controls.Add(Me.PictureBox163)
        Me.GroupBox42.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox42.Location = New System.Drawing.Point(805, 109)
        Me.GroupBox42.Name = "GroupBox42"
        Me.GroupBox42.Size = New System.Drawing.Size(240, 183)
        Me.GroupBox42.TabIndex = 5
        Me.GroupBox42.TabStop = False
        Me.GroupBox42.Text = "حساب امروز"
        '
        'Label388
        '
        Me.Label388.AutoSize = True
        Me.Label388.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label388.ForeColor = System.Drawing.Color.Green
        Me.Label388.Location = New System.Drawing.Point(26, 57)
        Me.Label388.Name = "Label388"
        Me.Label388.Size = New System.Drawing.Size(18, 19)
        Me.Label388.TabIndex = 7
        Me.Label388.Text = "0"
        '
        'Label387
        '
        Me.Label387.AutoSize = True
        Me.Label387.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label387.ForeColor = System.Drawing.Color.Green
        Me.Label387.Location = New System.Drawing.Point(26, 34)
        Me.Label387.Name = "Label387"
        Me.Label387.Size = New System.Drawing.Size(18, 19)
        Me.Label387.TabIndex = 6
        Me.Label387.Text = "0"
        '
        'Label380
        '
        Me.Label380.AutoSize = True
        Me.Label380.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label380.Location = New System.Drawing.Point(158, 57)
        Me.Label380.Name = "Label380"
        Me.Label380.Size = New System.Drawing.Size(71, 16)
        Me.Label380.TabIndex = 5
        Me.Label380.Text = "بستانکاری"
        '
        'Label377
        '
        Me.Label377.AutoSize = True
        Me.Label377.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label377.Location = New System.Drawing.Point(151, 34)
        Me.Label377.Name = "Label377"
        Me.Label377.Size = New System.Drawing.Size(84, 16)
        Me.Label377.TabIndex = 4
        Me.Label377.Text = "دریافت نقدی"
        '
        'PictureBox163
        '
        Me.PictureBox163.Image = CType(resources.GetObject("PictureBox163.Image"), System.Drawing.Image)
        Me.PictureBox163.Location = New System.Drawing.Point(67, 84)
        Me.PictureBox163.Name = "PictureBox163"
        Me.PictureBox163.Size = New System.Drawing.Size(92, 93)
        Me.PictureBox163.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox163.TabIndex = 8
        Me.PictureBox163.TabStop = False
        '
        'PictureBox161
        '
        Me.PictureBox161.Image = CType(resources.GetObject("PictureBox161.Image"), System.Drawing.Image)
        Me.PictureBox161.Location = New System.Drawing.Point(1051, 115)
        Me.PictureBox161.Name = "PictureBox161"
        Me.PictureBox161.Size = New System.Drawing.Size(71, 171)
        Me.PictureBox161.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox161.TabIndex = 12
        Me.PictureBox161.TabStop = False
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.Color.DarkGray
        Me.TabPage7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage7.Controls.Add(Me.GroupBox47)
        Me.TabPage7.Controls.Add(Me.GroupBox49)
        Me.TabPage7.Controls.Add(Me.PictureBox205)
        Me.TabPage7.Location = New System.Drawing.Point(4, 28)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(1142, 508)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "لیست مشتریان"
        '
        'GroupBox47
        '
        Me.GroupBox47.Controls.Add(Me.ListBox8)
        Me.GroupBox47.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox47.Location = New System.Drawing.Point(10, 10)
        Me.GroupBox47.Name = "GroupBox47"
        Me.GroupBox47.Size = New System.Drawing.Size(400, 486)
        Me.GroupBox47.TabIndex = 1
        Me.GroupBox47.TabStop = False
        Me.GroupBox47.Text = "مشتریان معرفی شده و تاریخ عضویت"
        '
        'ListBox8
        '
        Me.ListBox8.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ListBox8.ForeColor = System.Drawing.Color.Blue
        Me.ListBox8.FormattingEnabled = True
        Me.ListBox8.ItemHeight = 18
        Me.ListBox8.Location = New System.Drawing.Point(10, 25)
        Me.ListBox8.Name = "ListBox8"
        Me.ListBox8.Size = New System.Drawing.Size(380, 454)
        Me.ListBox8.TabIndex = 0
        '
        'GroupBox49
        '
        Me.GroupBox49.Controls.Add(Me.ListBox6)
        Me.GroupBox49.Controls.Add(Me.PictureBox204)
        Me.GroupBox49.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox49.Location = New System.Drawing.Point(420, 10)
        Me.GroupBox49.Name = "GroupBox49"
        Me.GroupBox49.Size = New System.Drawing.Size(560, 486)
        Me.GroupBox49.TabIndex = 0
        Me.GroupBox49.TabStop = False
        Me.GroupBox49.Text = "کد و نام مشتریان"
        '
        'ListBox6
        '
        Me.ListBox6.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ListBox6.ForeColor = System.Drawing.Color.Green
        Me.ListBox6.FormattingEnabled = True
        Me.ListBox6.ItemHeight = 18
        Me.ListBox6.Location = New System.Drawing.Point(220, 25)
        Me.ListBox6.Name = "ListBox6"
        Me.ListBox6.Size = New System.Drawing.Size(330, 454)
        Me.ListBox6.TabIndex = 0
        '
        'PictureBox204
        '
        Me.PictureBox204.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox204.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox204.Image = My.Resources.Resources.user
        Me.PictureBox204.Location = New System.Drawing.Point(10, 25)
        Me.PictureBox204.Name = "PictureBox204"
        Me.PictureBox204.Size = New System.Drawing.Size(200, 240)
        Me.PictureBox204.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox204.TabIndex = 1
        Me.PictureBox204.TabStop = False
        '
        'PictureBox205
        '
        Me.PictureBox205.Image = My.Resources.Resources.add_male_user_256
        Me.PictureBox205.Location = New System.Drawing.Point(990, 20)
        Me.PictureBox205.Name = "PictureBox205"
        Me.PictureBox205.Size = New System.Drawing.Size(140, 140)
        Me.PictureBox205.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox205.TabIndex = 2
        Me.PictureBox205.TabStop = False
        '
        'TabPage8
        '
        Me.TabPage8.BackColor = System.Drawing.Color.DarkGray
        Me.TabPage8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage8.Controls.Add(Me.GroupBox59)
        Me.TabPage8.Controls.Add(Me.TabControl2)
        Me.TabPage8.Location = New System.Drawing.Point(4, 28)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(1142, 508)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "بوفه و خدمات ویژه"
        '
        'GroupBox59
        '
        Me.GroupBox59.Controls.Add(Me.Label443)
        Me.GroupBox59.Controls.Add(Me.Label444)
        Me.GroupBox59.Controls.Add(Me.PictureBox294)
        Me.GroupBox59.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox59.Location = New System.Drawing.Point(6, 3)
        Me.GroupBox59.Name = "GroupBox59"
        Me.GroupBox59.Size = New System.Drawing.Size(1132, 495)
        Me.GroupBox59.TabIndex = 84
        Me.GroupBox59.TabStop = False
        Me.GroupBox59.Visible = False
        '
        'Label443
        '
        Me.Label443.AutoSize = True
        Me.Label443.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label443.Location = New System.Drawing.Point(644, 239)
        Me.Label443.Name = "Label443"
        Me.Label443.Size = New System.Drawing.Size(128, 25)
        Me.Label443.TabIndex = 85
        Me.Label443.Text = "کاربر گرامی :"
        '
        'Label444
        '
        Me.Label444.AutoSize = True
        Me.Label444.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label444.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label444.Location = New System.Drawing.Point(311, 282)
        Me.Label444.Name = "Label444"
        Me.Label444.Size = New System.Drawing.Size(457, 19)
        Me.Label444.TabIndex = 0
        Me.Label444.Text = "امکان استفاده از این قسمت فقط در نسخه (پیشرفته)  موجود است"
        '
        'PictureBox294
        '
        Me.PictureBox294.Image = My.Resources.Resources._001_50
        Me.PictureBox294.Location = New System.Drawing.Point(807, 235)
        Me.PictureBox294.Name = "PictureBox294"
        Me.PictureBox294.Size = New System.Drawing.Size(57, 60)
        Me.PictureBox294.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox294.TabIndex = 84
        Me.PictureBox294.TabStop = False
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage9)
        Me.TabControl2.Controls.Add(Me.TabPage10)
        Me.TabControl2.Controls.Add(Me.TabPage11)
        Me.TabControl2.Location = New System.Drawing.Point(4, 4)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.RightToLeftLayout = True
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(1130, 496)
        Me.TabControl2.TabIndex = 0
        '
        'TabPage9
        '
        Me.TabPage9.BackColor = System.Drawing.Color.LightGray
        Me.TabPage9.Controls.Add(Me.GroupBox50)
        Me.TabPage9.Controls.Add(Me.PictureBox206)
        Me.TabPage9.Location = New System.Drawing.Point(4, 25)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(1122, 467)
        Me.TabPage9.TabIndex = 0
        Me.TabPage9.Text = "فروش بوفه و خدمات ویژه"
        '
        'GroupBox50
        '
        Me.GroupBox50.Controls.Add(Me.PictureBox207)
        Me.GroupBox50.Controls.Add(Me.PictureBox153)
        Me.GroupBox50.Controls.Add(Me.GroupBox54)
        Me.GroupBox50.Controls.Add(Me.Button46)
        Me.GroupBox50.Controls.Add(Me.Button45)
        Me.GroupBox50.Controls.Add(Me.Label427)
        Me.GroupBox50.Controls.Add(Me.Label426)
        Me.GroupBox50.Controls.Add(Me.ListBox10)
        Me.GroupBox50.Controls.Add(Me.ListBox9)
        Me.GroupBox50.Controls.Add(Me.TextBox11)
        Me.GroupBox50.Controls.Add(Me.Button44)
        Me.GroupBox50.Controls.Add(Me.Label416)
        Me.GroupBox50.Controls.Add(Me.GroupBox51)
        Me.GroupBox50.Controls.Add(Me.Label414)
        Me.GroupBox50.Controls.Add(Me.TextBox9)
        Me.GroupBox50.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox50.Location = New System.Drawing.Point(216, 6)
        Me.GroupBox50.Name = "GroupBox50"
        Me.GroupBox50.Size = New System.Drawing.Size(900, 453)
        Me.GroupBox50.TabIndex = 0
        Me.GroupBox50.TabStop = False
        Me.GroupBox50.Text = "فروش کالا و خدمات ویژه به مشتری"
        '
        'PictureBox207
        '
        Me.PictureBox207.Image = My.Resources.Resources.Coffee_icon
        Me.PictureBox207.Location = New System.Drawing.Point(790, 395)
        Me.PictureBox207.Name = "PictureBox207"
        Me.PictureBox207.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox207.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox207.TabIndex = 14
        Me.PictureBox207.TabStop = False
        '
        'PictureBox153
        '
        Me.PictureBox153.Image = My.Resources.Resources.US_dollar
        Me.PictureBox153.Location = New System.Drawing.Point(845, 395)
        Me.PictureBox153.Name = "PictureBox153"
        Me.PictureBox153.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox153.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox153.TabIndex = 13
        Me.PictureBox153.TabStop = False
        '
        'GroupBox54
        '
        Me.GroupBox54.Controls.Add(Me.RadioButton1)
        Me.GroupBox54.Controls.Add(Me.RadioButton2)
        Me.GroupBox54.Controls.Add(Me.RadioButton3)
        Me.GroupBox54.Controls.Add(Me.TextBox10)
        Me.GroupBox54.Controls.Add(Me.Label415)
        Me.GroupBox54.Location = New System.Drawing.Point(10, 22)
        Me.GroupBox54.Name = "GroupBox54"
        Me.GroupBox54.Size = New System.Drawing.Size(230, 170)
        Me.GroupBox54.TabIndex = 1
        Me.GroupBox54.TabStop = False
        Me.GroupBox54.Text = "نحوه پرداخت"
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.ForeColor = System.Drawing.Color.Green
        Me.RadioButton1.Location = New System.Drawing.Point(120, 28)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(94, 20)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "پرداخت نقدی"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.ForeColor = System.Drawing.Color.Red
        Me.RadioButton2.Location = New System.Drawing.Point(76, 56)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(138, 20)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.Text = "اضافه به حساب مشتری"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.ForeColor = System.Drawing.Color.Blue
        Me.RadioButton3.Location = New System.Drawing.Point(62, 84)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(152, 20)
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.Text = "بخشی نقدی، باقی حساب"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'TextBox10
        '
        Me.TextBox10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox10.ForeColor = System.Drawing.Color.Blue
        Me.TextBox10.Location = New System.Drawing.Point(10, 125)
        Me.TextBox10.MaxLength = 7
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox10.Size = New System.Drawing.Size(120, 26)
        Me.TextBox10.TabIndex = 3
        Me.TextBox10.Text = "0"
        '
        'Label415
        '
        Me.Label415.AutoSize = True
        Me.Label415.Location = New System.Drawing.Point(136, 129)
        Me.Label415.Name = "Label415"
        Me.Label415.Size = New System.Drawing.Size(78, 16)
        Me.Label415.TabIndex = 4
        Me.Label415.Text = "مبلغ نقدی"
        '
        'Button46
        '
        Me.Button46.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button46.Image = My.Resources.Resources._Erase
        Me.Button46.Location = New System.Drawing.Point(501, 300)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(29, 26)
        Me.Button46.TabIndex = 6
        Me.Button46.UseVisualStyleBackColor = True
        '
        'Button45
        '
        Me.Button45.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button45.ForeColor = System.Drawing.Color.Green
        Me.Button45.Image = My.Resources.Resources._001_27
        Me.Button45.Location = New System.Drawing.Point(490, 230)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(51, 33)
        Me.Button45.TabIndex = 5
        Me.Button45.UseVisualStyleBackColor = True
        '
        'Label427
        '
        Me.Label427.AutoSize = True
        Me.Label427.ForeColor = System.Drawing.Color.Black
        Me.Label427.Location = New System.Drawing.Point(700, 170)
        Me.Label427.Name = "Label427"
        Me.Label427.Size = New System.Drawing.Size(185, 16)
        Me.Label427.TabIndex = 15
        Me.Label427.Text = "خدمات و کالاهای موجود بوفه"
        '
        'Label426
        '
        Me.Label426.AutoSize = True
        Me.Label426.ForeColor = System.Drawing.Color.Black
        Me.Label426.Location = New System.Drawing.Point(405, 170)
        Me.Label426.Name = "Label426"
        Me.Label426.Size = New System.Drawing.Size(70, 16)
        Me.Label426.TabIndex = 16
        Me.Label426.Text = "سبد  خرید"
        '
        'ListBox10
        '
        Me.ListBox10.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ListBox10.ForeColor = System.Drawing.Color.Red
        Me.ListBox10.FormattingEnabled = True
        Me.ListBox10.ItemHeight = 18
        Me.ListBox10.Location = New System.Drawing.Point(250, 195)
        Me.ListBox10.Name = "ListBox10"
        Me.ListBox10.Size = New System.Drawing.Size(235, 166)
        Me.ListBox10.TabIndex = 7
        '
        'ListBox9
        '
        Me.ListBox9.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ListBox9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ListBox9.FormattingEnabled = True
        Me.ListBox9.ItemHeight = 18
        Me.ListBox9.Location = New System.Drawing.Point(546, 195)
        Me.ListBox9.Name = "ListBox9"
        Me.ListBox9.Size = New System.Drawing.Size(340, 166)
        Me.ListBox9.TabIndex = 4
        '
        'TextBox11
        '
        Me.TextBox11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox11.Location = New System.Drawing.Point(10, 210)
        Me.TextBox11.MaxLength = 100
        Me.TextBox11.Multiline = True
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(230, 80)
        Me.TextBox11.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.TextBox11, "توضیحات خرید (در گزارش خدمات ویژه ثبت می شود)")
        '
        'Button44
        '
        Me.Button44.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button44.ForeColor = System.Drawing.Color.Blue
        Me.Button44.Image = My.Resources.Resources._001_481
        Me.Button44.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button44.Location = New System.Drawing.Point(10, 390)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(230, 53)
        Me.Button44.TabIndex = 11
        Me.Button44.Text = "ثبت فروش و دریافت مبلغ   "
        Me.Button44.UseVisualStyleBackColor = True
        '
        'Label416
        '
        Me.Label416.AutoSize = True
        Me.Label416.Location = New System.Drawing.Point(250, 407)
        Me.Label416.Name = "Label416"
        Me.Label416.Size = New System.Drawing.Size(41, 16)
        Me.Label416.TabIndex = 12
        Me.Label416.Text = "تومان"
        '
        'GroupBox51
        '
        Me.GroupBox51.Controls.Add(Me.PictureBox345)
        Me.GroupBox51.Controls.Add(Me.PictureBox284)
        Me.GroupBox51.Controls.Add(Me.Label412)
        Me.GroupBox51.Controls.Add(Me.Label413)
        Me.GroupBox51.Controls.Add(Me.ComboBox2)
        Me.GroupBox51.Controls.Add(Me.TextBox8)
        Me.GroupBox51.Location = New System.Drawing.Point(546, 22)
        Me.GroupBox51.Name = "GroupBox51"
        Me.GroupBox51.Size = New System.Drawing.Size(340, 130)
        Me.GroupBox51.TabIndex = 0
        Me.GroupBox51.TabStop = False
        Me.GroupBox51.Text = "مشتری"
        '
        'PictureBox345
        '
        Me.PictureBox345.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox345.Image = My.Resources.Resources.search__v2
        Me.PictureBox345.Location = New System.Drawing.Point(12, 30)
        Me.PictureBox345.Name = "PictureBox345"
        Me.PictureBox345.Size = New System.Drawing.Size(26, 26)
        Me.PictureBox345.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox345.TabIndex = 5
        Me.PictureBox345.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox345, "جستجوی مشتری بر اساس نام")
        '
        'PictureBox284
        '
        Me.PictureBox284.Image = My.Resources.Resources.user
        Me.PictureBox284.Location = New System.Drawing.Point(12, 66)
        Me.PictureBox284.Name = "PictureBox284"
        Me.PictureBox284.Size = New System.Drawing.Size(55, 55)
        Me.PictureBox284.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox284.TabIndex = 4
        Me.PictureBox284.TabStop = False
        '
        'Label412
        '
        Me.Label412.AutoSize = True
        Me.Label412.Location = New System.Drawing.Point(260, 34)
        Me.Label412.Name = "Label412"
        Me.Label412.Size = New System.Drawing.Size(70, 16)
        Me.Label412.TabIndex = 0
        Me.Label412.Text = "نام مشتری"
        '
        'Label413
        '
        Me.Label413.AutoSize = True
        Me.Label413.Location = New System.Drawing.Point(265, 75)
        Me.Label413.Name = "Label413"
        Me.Label413.Size = New System.Drawing.Size(65, 16)
        Me.Label413.TabIndex = 2
        Me.Label413.Text = "کد مشتری"
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(44, 30)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(210, 24)
        Me.ComboBox2.TabIndex = 1
        '
        'TextBox8
        '
        Me.TextBox8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.ForeColor = System.Drawing.Color.Blue
        Me.TextBox8.Location = New System.Drawing.Point(134, 71)
        Me.TextBox8.MaxLength = 6
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox8.Size = New System.Drawing.Size(120, 26)
        Me.TextBox8.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.TextBox8, "کد مشتری را وارد کرده و کلید Enter را بزنید")
        '
        'Label414
        '
        Me.Label414.AutoSize = True
        Me.Label414.ForeColor = System.Drawing.Color.Black
        Me.Label414.Location = New System.Drawing.Point(446, 407)
        Me.Label414.Name = "Label414"
        Me.Label414.Size = New System.Drawing.Size(57, 16)
        Me.Label414.TabIndex = 10
        Me.Label414.Text = "مبلغ کل"
        '
        'TextBox9
        '
        Me.TextBox9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox9.ForeColor = System.Drawing.Color.Red
        Me.TextBox9.Location = New System.Drawing.Point(296, 403)
        Me.TextBox9.MaxLength = 7
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox9.Size = New System.Drawing.Size(144, 26)
        Me.TextBox9.TabIndex = 9
        Me.TextBox9.Text = "0"
        '
        'PictureBox206
        '
        Me.PictureBox206.Image = My.Resources.Resources.food2
        Me.PictureBox206.Location = New System.Drawing.Point(10, 130)
        Me.PictureBox206.Name = "PictureBox206"
        Me.PictureBox206.Size = New System.Drawing.Size(195, 195)
        Me.PictureBox206.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox206.TabIndex = 1
        Me.PictureBox206.TabStop = False
        '
        'TabPage10
        '
        Me.TabPage10.BackColor = System.Drawing.Color.LightGray
        Me.TabPage10.Controls.Add(Me.GroupBox55)
        Me.TabPage10.Controls.Add(Me.Label428)
        Me.TabPage10.Controls.Add(Me.ListBox11)
        Me.TabPage10.Controls.Add(Me.PictureBox286)
        Me.TabPage10.Controls.Add(Me.Button48)
        Me.TabPage10.Controls.Add(Me.Button49)
        Me.TabPage10.Controls.Add(Me.Button47)
        Me.TabPage10.Location = New System.Drawing.Point(4, 25)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(1122, 467)
        Me.TabPage10.TabIndex = 1
        Me.TabPage10.Text = "تعریف کالاهای بوفه"
        '
        'GroupBox55
        '
        Me.GroupBox55.Controls.Add(Me.Label429)
        Me.GroupBox55.Controls.Add(Me.Label430)
        Me.GroupBox55.Controls.Add(Me.TextBox24)
        Me.GroupBox55.Controls.Add(Me.TextBox25)
        Me.GroupBox55.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox55.Location = New System.Drawing.Point(700, 20)
        Me.GroupBox55.Name = "GroupBox55"
        Me.GroupBox55.Size = New System.Drawing.Size(400, 130)
        Me.GroupBox55.TabIndex = 0
        Me.GroupBox55.TabStop = False
        Me.GroupBox55.Text = "کالای جدید"
        '
        'Label429
        '
        Me.Label429.AutoSize = True
        Me.Label429.Location = New System.Drawing.Point(320, 38)
        Me.Label429.Name = "Label429"
        Me.Label429.Size = New System.Drawing.Size(61, 16)
        Me.Label429.TabIndex = 0
        Me.Label429.Text = "نام کالا"
        '
        'Label430
        '
        Me.Label430.AutoSize = True
        Me.Label430.Location = New System.Drawing.Point(300, 80)
        Me.Label430.Name = "Label430"
        Me.Label430.Size = New System.Drawing.Size(81, 16)
        Me.Label430.TabIndex = 2
        Me.Label430.Text = "قیمت (تومان)"
        '
        'TextBox24
        '
        Me.TextBox24.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox24.ForeColor = System.Drawing.Color.Blue
        Me.TextBox24.Location = New System.Drawing.Point(20, 35)
        Me.TextBox24.MaxLength = 40
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(270, 23)
        Me.TextBox24.TabIndex = 1
        '
        'TextBox25
        '
        Me.TextBox25.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox25.ForeColor = System.Drawing.Color.Red
        Me.TextBox25.Location = New System.Drawing.Point(140, 76)
        Me.TextBox25.MaxLength = 7
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox25.Size = New System.Drawing.Size(150, 26)
        Me.TextBox25.TabIndex = 3
        Me.TextBox25.Text = "0"
        '
        'Label428
        '
        Me.Label428.AutoSize = True
        Me.Label428.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label428.Location = New System.Drawing.Point(520, 20)
        Me.Label428.Name = "Label428"
        Me.Label428.Size = New System.Drawing.Size(162, 16)
        Me.Label428.TabIndex = 4
        Me.Label428.Text = "کالاها و خدمات موجود بوفه"
        '
        'ListBox11
        '
        Me.ListBox11.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ListBox11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ListBox11.FormattingEnabled = True
        Me.ListBox11.ItemHeight = 18
        Me.ListBox11.Location = New System.Drawing.Point(340, 45)
        Me.ListBox11.Name = "ListBox11"
        Me.ListBox11.Size = New System.Drawing.Size(340, 400)
        Me.ListBox11.TabIndex = 5
        '
        'PictureBox286
        '
        Me.PictureBox286.Image = My.Resources.Resources.fast_food
        Me.PictureBox286.Location = New System.Drawing.Point(60, 60)
        Me.PictureBox286.Name = "PictureBox286"
        Me.PictureBox286.Size = New System.Drawing.Size(220, 220)
        Me.PictureBox286.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox286.TabIndex = 9
        Me.PictureBox286.TabStop = False
        '
        'Button48
        '
        Me.Button48.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button48.ForeColor = System.Drawing.Color.Red
        Me.Button48.Image = My.Resources.Resources._Erase
        Me.Button48.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button48.Location = New System.Drawing.Point(860, 215)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(240, 40)
        Me.Button48.TabIndex = 7
        Me.Button48.Text = "حذف کالای انتخاب شده"
        Me.Button48.UseVisualStyleBackColor = True
        '
        'Button49
        '
        Me.Button49.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button49.ForeColor = System.Drawing.Color.Blue
        Me.Button49.Image = My.Resources.Resources.old_edit_undo
        Me.Button49.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button49.Location = New System.Drawing.Point(860, 265)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(240, 40)
        Me.Button49.TabIndex = 8
        Me.Button49.Text = "ویرایش کالای انتخاب شده"
        Me.Button49.UseVisualStyleBackColor = True
        '
        'Button47
        '
        Me.Button47.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button47.ForeColor = System.Drawing.Color.Green
        Me.Button47.Image = My.Resources.Resources._001_27
        Me.Button47.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button47.Location = New System.Drawing.Point(860, 160)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(240, 40)
        Me.Button47.TabIndex = 6
        Me.Button47.Text = "افزودن کالا به لیست"
        Me.Button47.UseVisualStyleBackColor = True
        '
        'TabPage11
        '
        Me.TabPage11.BackColor = System.Drawing.Color.LightGray
        Me.TabPage11.Controls.Add(Me.TabControl3)
        Me.TabPage11.Location = New System.Drawing.Point(4, 25)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Size = New System.Drawing.Size(1122, 467)
        Me.TabPage11.TabIndex = 2
        Me.TabPage11.Text = "گزارش فروش"
        '
        'TabControl3
        '
        Me.TabControl3.Controls.Add(Me.TabPage13)
        Me.TabControl3.Controls.Add(Me.TabPage12)
        Me.TabControl3.Location = New System.Drawing.Point(4, 4)
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.RightToLeftLayout = True
        Me.TabControl3.SelectedIndex = 0
        Me.TabControl3.Size = New System.Drawing.Size(1114, 459)
        Me.TabControl3.TabIndex = 0
        '
        'TabPage13
        '
        Me.TabPage13.BackColor = System.Drawing.Color.LightGray
        Me.TabPage13.Controls.Add(Me.Label475)
        Me.TabPage13.Controls.Add(Me.Label474)
        Me.TabPage13.Controls.Add(Me.PictureBox333)
        Me.TabPage13.Controls.Add(Me.PictureBox334)
        Me.TabPage13.Controls.Add(Me.PictureBox332)
        Me.TabPage13.Controls.Add(Me.Label472)
        Me.TabPage13.Controls.Add(Me.Label473)
        Me.TabPage13.Controls.Add(Me.Label470)
        Me.TabPage13.Controls.Add(Me.Label471)
        Me.TabPage13.Controls.Add(Me.Label469)
        Me.TabPage13.Controls.Add(Me.Label468)
        Me.TabPage13.Controls.Add(Me.Label467)
        Me.TabPage13.Controls.Add(Me.DateTimePicker3)
        Me.TabPage13.Controls.Add(Me.Label466)
        Me.TabPage13.Controls.Add(Me.Label465)
        Me.TabPage13.Controls.Add(Me.Button52)
        Me.TabPage13.Controls.Add(Me.Label464)
        Me.TabPage13.Controls.Add(Me.ListBox12)
        Me.TabPage13.Location = New System.Drawing.Point(4, 25)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage13.Size = New System.Drawing.Size(1106, 430)
        Me.TabPage13.TabIndex = 0
        Me.TabPage13.Text = "فروش روزانه و تفکیکی"
        '
        'Label475
        '
        Me.Label475.AutoSize = True
        Me.Label475.Location = New System.Drawing.Point(912, 265)
        Me.Label475.Name = "Label475"
        Me.Label475.Size = New System.Drawing.Size(180, 16)
        Me.Label475.TabIndex = 13
        Me.Label475.Text = "شروع گزارش فروش تفکیکی از :"
        '
        'Label474
        '
        Me.Label474.AutoSize = True
        Me.Label474.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label474.ForeColor = System.Drawing.Color.Blue
        Me.Label474.Location = New System.Drawing.Point(720, 265)
        Me.Label474.Name = "Label474"
        Me.Label474.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label474.Size = New System.Drawing.Size(14, 18)
        Me.Label474.TabIndex = 14
        Me.Label474.Text = "-"
        '
        'PictureBox333
        '
        Me.PictureBox333.Image = My.Resources.Resources._1666_2565_128_calendar_today_icon
        Me.PictureBox333.Location = New System.Drawing.Point(1055, 125)
        Me.PictureBox333.Name = "PictureBox333"
        Me.PictureBox333.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox333.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox333.TabIndex = 17
        Me.PictureBox333.TabStop = False
        '
        'PictureBox334
        '
        Me.PictureBox334.Image = My.Resources.Resources.yesterday
        Me.PictureBox334.Location = New System.Drawing.Point(1055, 75)
        Me.PictureBox334.Name = "PictureBox334"
        Me.PictureBox334.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox334.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox334.TabIndex = 16
        Me.PictureBox334.TabStop = False
        '
        'PictureBox332
        '
        Me.PictureBox332.Image = CType(resources.GetObject("PictureBox332.Image"), System.Drawing.Image)
        Me.PictureBox332.Location = New System.Drawing.Point(1055, 25)
        Me.PictureBox332.Name = "PictureBox332"
        Me.PictureBox332.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox332.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox332.TabIndex = 15
        Me.PictureBox332.TabStop = False
        '
        'Label472
        '
        Me.Label472.AutoSize = True
        Me.Label472.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label472.Location = New System.Drawing.Point(955, 35)
        Me.Label472.Name = "Label472"
        Me.Label472.Size = New System.Drawing.Size(92, 16)
        Me.Label472.TabIndex = 0
        Me.Label472.Text = "فروش امروز"
        '
        'Label473
        '
        Me.Label473.AutoSize = True
        Me.Label473.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label473.ForeColor = System.Drawing.Color.Green
        Me.Label473.Location = New System.Drawing.Point(800, 34)
        Me.Label473.Name = "Label473"
        Me.Label473.Size = New System.Drawing.Size(18, 19)
        Me.Label473.TabIndex = 1
        Me.Label473.Text = "0"
        '
        'Label470
        '
        Me.Label470.AutoSize = True
        Me.Label470.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label470.Location = New System.Drawing.Point(955, 85)
        Me.Label470.Name = "Label470"
        Me.Label470.Size = New System.Drawing.Size(92, 16)
        Me.Label470.TabIndex = 3
        Me.Label470.Text = "فروش دیروز"
        '
        'Label471
        '
        Me.Label471.AutoSize = True
        Me.Label471.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label471.ForeColor = System.Drawing.Color.Green
        Me.Label471.Location = New System.Drawing.Point(800, 84)
        Me.Label471.Name = "Label471"
        Me.Label471.Size = New System.Drawing.Size(18, 19)
        Me.Label471.TabIndex = 4
        Me.Label471.Text = "0"
        '
        'Label469
        '
        Me.Label469.AutoSize = True
        Me.Label469.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label469.Location = New System.Drawing.Point(955, 135)
        Me.Label469.Name = "Label469"
        Me.Label469.Size = New System.Drawing.Size(96, 16)
        Me.Label469.TabIndex = 6
        Me.Label469.Text = "فروش در تاریخ"
        '
        'Label468
        '
        Me.Label468.AutoSize = True
        Me.Label468.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label468.ForeColor = System.Drawing.Color.Green
        Me.Label468.Location = New System.Drawing.Point(800, 180)
        Me.Label468.Name = "Label468"
        Me.Label468.Size = New System.Drawing.Size(18, 19)
        Me.Label468.TabIndex = 8
        Me.Label468.Text = "0"
        '
        'Label467
        '
        Me.Label467.AutoSize = True
        Me.Label467.Location = New System.Drawing.Point(740, 182)
        Me.Label467.Name = "Label467"
        Me.Label467.Size = New System.Drawing.Size(41, 16)
        Me.Label467.TabIndex = 9
        Me.Label467.Text = "تومان"
        '
        'DateTimePicker3
        '
        Me.DateTimePicker3.CalendarForeColor = System.Drawing.Color.Blue
        Me.DateTimePicker3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker3.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DateTimePicker3.Location = New System.Drawing.Point(800, 131)
        Me.DateTimePicker3.Name = "DateTimePicker3"
        Me.DateTimePicker3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DateTimePicker3.Size = New System.Drawing.Size(140, 26)
        Me.DateTimePicker3.TabIndex = 7
        '
        'Label466
        '
        Me.Label466.AutoSize = True
        Me.Label466.Location = New System.Drawing.Point(740, 86)
        Me.Label466.Name = "Label466"
        Me.Label466.Size = New System.Drawing.Size(41, 16)
        Me.Label466.TabIndex = 5
        Me.Label466.Text = "تومان"
        '
        'Label465
        '
        Me.Label465.AutoSize = True
        Me.Label465.Location = New System.Drawing.Point(740, 36)
        Me.Label465.Name = "Label465"
        Me.Label465.Size = New System.Drawing.Size(41, 16)
        Me.Label465.TabIndex = 2
        Me.Label465.Text = "تومان"
        '
        'Button52
        '
        Me.Button52.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button52.ForeColor = System.Drawing.Color.Red
        Me.Button52.Image = My.Resources.Resources.reset
        Me.Button52.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button52.Location = New System.Drawing.Point(740, 370)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(350, 36)
        Me.Button52.TabIndex = 12
        Me.Button52.Text = "پاک کردن گزارش فروش تفکیکی کالاها"
        Me.Button52.UseVisualStyleBackColor = True
        '
        'Label464
        '
        Me.Label464.AutoSize = True
        Me.Label464.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label464.Location = New System.Drawing.Point(440, 15)
        Me.Label464.Name = "Label464"
        Me.Label464.Size = New System.Drawing.Size(190, 16)
        Me.Label464.TabIndex = 10
        Me.Label464.Text = "تعداد فروش هر کالا (تفکیکی)"
        '
        'ListBox12
        '
        Me.ListBox12.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ListBox12.ForeColor = System.Drawing.Color.Blue
        Me.ListBox12.FormattingEnabled = True
        Me.ListBox12.ItemHeight = 18
        Me.ListBox12.Location = New System.Drawing.Point(15, 40)
        Me.ListBox12.Name = "ListBox12"
        Me.ListBox12.Size = New System.Drawing.Size(620, 364)
        Me.ListBox12.TabIndex = 11
        '
        'TabPage12
        '
        Me.TabPage12.BackColor = System.Drawing.Color.LightGray
        Me.TabPage12.Controls.Add(Me.Label432)
        Me.TabPage12.Controls.Add(Me.ListBox7)
        Me.TabPage12.Controls.Add(Me.Label418)
        Me.TabPage12.Controls.Add(Me.Label417)
        Me.TabPage12.Controls.Add(Me.TextBox26)
        Me.TabPage12.Controls.Add(Me.PictureBox287)
        Me.TabPage12.Controls.Add(Me.PictureBox288)
        Me.TabPage12.Location = New System.Drawing.Point(4, 25)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage12.Size = New System.Drawing.Size(1106, 430)
        Me.TabPage12.TabIndex = 1
        Me.TabPage12.Text = "ریز فروش خدمات ویژه"
        '
        'Label432
        '
        Me.Label432.AutoSize = True
        Me.Label432.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label432.Location = New System.Drawing.Point(880, 12)
        Me.Label432.Name = "Label432"
        Me.Label432.Size = New System.Drawing.Size(210, 16)
        Me.Label432.TabIndex = 0
        Me.Label432.Text = "مبلغ، زمان، اقلام و توضیحات هر فروش"
        '
        'ListBox7
        '
        Me.ListBox7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ListBox7.ForeColor = System.Drawing.Color.Blue
        Me.ListBox7.FormattingEnabled = True
        Me.ListBox7.HorizontalScrollbar = True
        Me.ListBox7.ItemHeight = 16
        Me.ListBox7.Location = New System.Drawing.Point(15, 35)
        Me.ListBox7.Name = "ListBox7"
        Me.ListBox7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox7.Size = New System.Drawing.Size(1075, 324)
        Me.ListBox7.TabIndex = 1
        '
        'Label418
        '
        Me.Label418.AutoSize = True
        Me.Label418.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label418.ForeColor = System.Drawing.Color.Green
        Me.Label418.Location = New System.Drawing.Point(760, 382)
        Me.Label418.Name = "Label418"
        Me.Label418.Size = New System.Drawing.Size(18, 19)
        Me.Label418.TabIndex = 3
        Me.Label418.Text = "0"
        '
        'Label417
        '
        Me.Label417.AutoSize = True
        Me.Label417.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label417.Location = New System.Drawing.Point(870, 383)
        Me.Label417.Name = "Label417"
        Me.Label417.Size = New System.Drawing.Size(176, 16)
        Me.Label417.TabIndex = 2
        Me.Label417.Text = "جمع کل فروش خدمات ویژه"
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(15, 380)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(100, 23)
        Me.TextBox26.TabIndex = 4
        Me.TextBox26.Visible = False
        '
        'PictureBox287
        '
        Me.PictureBox287.Image = My.Resources.Resources.US_dollar1
        Me.PictureBox287.Location = New System.Drawing.Point(1055, 372)
        Me.PictureBox287.Name = "PictureBox287"
        Me.PictureBox287.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox287.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox287.TabIndex = 5
        Me.PictureBox287.TabStop = False
        '
        'PictureBox288
        '
        Me.PictureBox288.Image = CType(resources.GetObject("PictureBox288.Image"), System.Drawing.Image)
        Me.PictureBox288.Location = New System.Drawing.Point(560, 368)
        Me.PictureBox288.Name = "PictureBox288"
        Me.PictureBox288.Size = New System.Drawing.Size(150, 45)
        Me.PictureBox288.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox288.TabIndex = 6
        Me.PictureBox288.TabStop = False
        '
        'TabPage14
        '
        Me.TabPage14.BackColor = System.Drawing.Color.DarkGray
        Me.TabPage14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage14.Controls.Add(Me.GroupBox64)
        Me.TabPage14.Controls.Add(Me.TabControl4)
        Me.TabPage14.Location = New System.Drawing.Point(4, 28)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Size = New System.Drawing.Size(1142, 508)
        Me.TabPage14.TabIndex = 8
        Me.TabPage14.Text = "اجاره کنسول و تجهیزات"
        '
        'GroupBox64
        '
        Me.GroupBox64.Controls.Add(Me.Label523)
        Me.GroupBox64.Controls.Add(Me.Label524)
        Me.GroupBox64.Controls.Add(Me.PictureBox356)
        Me.GroupBox64.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox64.Location = New System.Drawing.Point(6, 3)
        Me.GroupBox64.Name = "GroupBox64"
        Me.GroupBox64.Size = New System.Drawing.Size(1132, 495)
        Me.GroupBox64.TabIndex = 84
        Me.GroupBox64.TabStop = False
        Me.GroupBox64.Visible = False
        '
        'Label523
        '
        Me.Label523.AutoSize = True
        Me.Label523.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label523.Location = New System.Drawing.Point(644, 239)
        Me.Label523.Name = "Label523"
        Me.Label523.Size = New System.Drawing.Size(128, 25)
        Me.Label523.TabIndex = 85
        Me.Label523.Text = "کاربر گرامی :"
        '
        'Label524
        '
        Me.Label524.AutoSize = True
        Me.Label524.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label524.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label524.Location = New System.Drawing.Point(311, 282)
        Me.Label524.Name = "Label524"
        Me.Label524.Size = New System.Drawing.Size(457, 19)
        Me.Label524.TabIndex = 0
        Me.Label524.Text = "امکان استفاده از این قسمت فقط در نسخه (حرفه ای)  موجود است"
        '
        'PictureBox356
        '
        Me.PictureBox356.Image = My.Resources.Resources._001_50
        Me.PictureBox356.Location = New System.Drawing.Point(807, 235)
        Me.PictureBox356.Name = "PictureBox356"
        Me.PictureBox356.Size = New System.Drawing.Size(57, 60)
        Me.PictureBox356.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox356.TabIndex = 84
        Me.PictureBox356.TabStop = False
        '
        'TabControl4
        '
        Me.TabControl4.Controls.Add(Me.TabPage15)
        Me.TabControl4.Controls.Add(Me.TabPage16)
        Me.TabControl4.Location = New System.Drawing.Point(10, 10)
        Me.TabControl4.Name = "TabControl4"
        Me.TabControl4.RightToLeftLayout = True
        Me.TabControl4.SelectedIndex = 0
        Me.TabControl4.Size = New System.Drawing.Size(1119, 488)
        Me.TabControl4.TabIndex = 0
        '
        'TabPage15
        '
        Me.TabPage15.BackColor = System.Drawing.Color.LightGray
        Me.TabPage15.Controls.Add(Me.PictureBox350)
        Me.TabPage15.Controls.Add(Me.PictureBox349)
        Me.TabPage15.Controls.Add(Me.PictureBox348)
        Me.TabPage15.Controls.Add(Me.PictureBox347)
        Me.TabPage15.Controls.Add(Me.PictureBox346)
        Me.TabPage15.Controls.Add(Me.PictureBox343)
        Me.TabPage15.Controls.Add(Me.PictureBox341)
        Me.TabPage15.Controls.Add(Me.PictureBox342)
        Me.TabPage15.Controls.Add(Me.TextBox28)
        Me.TabPage15.Controls.Add(Me.Button53)
        Me.TabPage15.Controls.Add(Me.Label478)
        Me.TabPage15.Controls.Add(Me.Label482)
        Me.TabPage15.Controls.Add(Me.Label476)
        Me.TabPage15.Controls.Add(Me.TextBox34)
        Me.TabPage15.Controls.Add(Me.Label480)
        Me.TabPage15.Controls.Add(Me.TextBox30)
        Me.TabPage15.Controls.Add(Me.CheckBox74)
        Me.TabPage15.Controls.Add(Me.TextBox31)
        Me.TabPage15.Controls.Add(Me.TextBox32)
        Me.TabPage15.Controls.Add(Me.TextBox35)
        Me.TabPage15.Controls.Add(Me.TextBox29)
        Me.TabPage15.Controls.Add(Me.Label481)
        Me.TabPage15.Controls.Add(Me.TextBox33)
        Me.TabPage15.Controls.Add(Me.Label477)
        Me.TabPage15.Controls.Add(Me.Label483)
        Me.TabPage15.Controls.Add(Me.Label479)
        Me.TabPage15.Location = New System.Drawing.Point(4, 25)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage15.Size = New System.Drawing.Size(1111, 459)
        Me.TabPage15.TabIndex = 0
        Me.TabPage15.Text = "ثبت اجاره"
        '
        'PictureBox350
        '
        Me.PictureBox350.Image = My.Resources.Resources.user
        Me.PictureBox350.Location = New System.Drawing.Point(1068, 29)
        Me.PictureBox350.Name = "PictureBox350"
        Me.PictureBox350.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox350.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox350.TabIndex = 83
        Me.PictureBox350.TabStop = False
        '
        'PictureBox349
        '
        Me.PictureBox349.Image = CType(resources.GetObject("PictureBox349.Image"), System.Drawing.Image)
        Me.PictureBox349.Location = New System.Drawing.Point(1068, 70)
        Me.PictureBox349.Name = "PictureBox349"
        Me.PictureBox349.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox349.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox349.TabIndex = 84
        Me.PictureBox349.TabStop = False
        '
        'PictureBox348
        '
        Me.PictureBox348.Image = CType(resources.GetObject("PictureBox348.Image"), System.Drawing.Image)
        Me.PictureBox348.Location = New System.Drawing.Point(1068, 109)
        Me.PictureBox348.Name = "PictureBox348"
        Me.PictureBox348.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox348.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox348.TabIndex = 85
        Me.PictureBox348.TabStop = False
        '
        'PictureBox347
        '
        Me.PictureBox347.Image = CType(resources.GetObject("PictureBox347.Image"), System.Drawing.Image)
        Me.PictureBox347.Location = New System.Drawing.Point(1068, 156)
        Me.PictureBox347.Name = "PictureBox347"
        Me.PictureBox347.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox347.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox347.TabIndex = 86
        Me.PictureBox347.TabStop = False
        '
        'PictureBox346
        '
        Me.PictureBox346.Image = My.Resources.Resources.joystick
        Me.PictureBox346.Location = New System.Drawing.Point(1068, 233)
        Me.PictureBox346.Name = "PictureBox346"
        Me.PictureBox346.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox346.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox346.TabIndex = 87
        Me.PictureBox346.TabStop = False
        '
        'PictureBox343
        '
        Me.PictureBox343.Image = My.Resources.Resources.time
        Me.PictureBox343.Location = New System.Drawing.Point(1068, 324)
        Me.PictureBox343.Name = "PictureBox343"
        Me.PictureBox343.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox343.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox343.TabIndex = 88
        Me.PictureBox343.TabStop = False
        '
        'PictureBox341
        '
        Me.PictureBox341.Image = My.Resources.Resources.time
        Me.PictureBox341.Location = New System.Drawing.Point(1068, 362)
        Me.PictureBox341.Name = "PictureBox341"
        Me.PictureBox341.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox341.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox341.TabIndex = 89
        Me.PictureBox341.TabStop = False
        '
        'PictureBox342
        '
        Me.PictureBox342.Image = My.Resources.Resources.US_dollar1
        Me.PictureBox342.Location = New System.Drawing.Point(1068, 411)
        Me.PictureBox342.Name = "PictureBox342"
        Me.PictureBox342.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox342.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox342.TabIndex = 90
        Me.PictureBox342.TabStop = False
        '
        'TextBox28
        '
        Me.TextBox28.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox28.ForeColor = System.Drawing.Color.Blue
        Me.TextBox28.Location = New System.Drawing.Point(803, 31)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(170, 23)
        Me.TextBox28.TabIndex = 62
        '
        'Button53
        '
        Me.Button53.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button53.ForeColor = System.Drawing.Color.Blue
        Me.Button53.Image = My.Resources.Resources._001_481

    End Sub
End Class
