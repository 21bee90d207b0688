Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(104, 188)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 39)
        Me.Button1.TabIndex = 12
        Me.Button1.Text = "شروع"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(5, 140)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(16, 16)
        Me.Label12.TabIndex = 11
        Me.Label12.Text = "0"
        Me.Label12.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(5, 94)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(66, 16)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "00:00:00"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(139, 92)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(35, 16)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "مدت"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(127, 67)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(45, 16)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "شروع"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(5, 71)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(66, 16)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "00:00:00"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Green
        Me.Label2.Location = New System.Drawing.Point(13, 47)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label2.Size = New System.Drawing.Size(20, 16)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "نام"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(19, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "کد مشتری"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(60, 122)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 13
        Me.PictureBox1.TabStop = False
        '
        'PictureBox358
        '
        Me.PictureBox358.Image = My.Resources.Resources.wave1
        Me.PictureBox358.Location = New System.Drawing.Point(-1, 236)
        Me.PictureBox358.Name = "PictureBox358"
        Me.PictureBox358.Size = New System.Drawing.Size(748, 37)
        Me.PictureBox358.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox358.TabIndex = 37
        Me.PictureBox358.TabStop = False
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.DarkGray
        Me.TabPage2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage2.Controls.Add(Me.GroupBox56)
        Me.TabPage2.Controls.Add(Me.GroupBox19)
        Me.TabPage2.Controls.Add(Me.GroupBox20)
        Me.TabPage2.Controls.Add(Me.GroupBox13)
        Me.TabPage2.Controls.Add(Me.GroupBox14)
        Me.TabPage2.Controls.Add(Me.GroupBox21)
        Me.TabPage2.Controls.Add(Me.GroupBox15)
        Me.TabPage2.Controls.Add(Me.GroupBox18)
        Me.TabPage2.Controls.Add(Me.GroupBox22)
        Me.TabPage2.Controls.Add(Me.GroupBox16)
        Me.TabPage2.Controls.Add(Me.GroupBox24)
        Me.TabPage2.Controls.Add(Me.GroupBox17)
        Me.TabPage2.Controls.Add(Me.GroupBox23)
        Me.TabPage2.Controls.Add(Me.PictureBox359)
        Me.TabPage2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TabPage2.Location = New System.Drawing.Point(4, 28)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1142, 508)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "از 13 تا 24"
        '
        'GroupBox56
        '
        Me.GroupBox56.Controls.Add(Me.Label438)
        Me.GroupBox56.Controls.Add(Me.Label431)
        Me.GroupBox56.Controls.Add(Me.PictureBox291)
        Me.GroupBox56.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox56.Location = New System.Drawing.Point(6, 3)
        Me.GroupBox56.Name = "GroupBox56"
        Me.GroupBox56.Size = New System.Drawing.Size(1132, 495)
        Me.GroupBox56.TabIndex = 83
        Me.GroupBox56.TabStop = False
        Me.GroupBox56.Visible = False
        '
        'Label438
        '
        Me.Label438.AutoSize = True
        Me.Label438.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label438.Location = New System.Drawing.Point(644, 239)
        Me.Label438.Name = "Label438"
        Me.Label438.Size = New System.Drawing.Size(128, 25)
        Me.Label438.TabIndex = 85
        Me.Label438.Text = "کاربر گرامی :"
        '
        'Label431
        '
        Me.Label431.AutoSize = True
        Me.Label431.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label431.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label431.Location = New System.Drawing.Point(311, 282)
        Me.Label431.Name = "Label431"
        Me.Label431.Size = New System.Drawing.Size(457, 19)
        Me.Label431.TabIndex = 0
        Me.Label431.Text = "امکان استفاده از این قسمت فقط در نسخه (پیشرفته)  موجود است"
        '
        'PictureBox291
        '
        Me.PictureBox291.Image = My.Resources.Resources._001_50
        Me.PictureBox291.Location = New System.Drawing.Point(807, 235)
        Me.PictureBox291.Name = "PictureBox291"
        Me.PictureBox291.Size = New System.Drawing.Size(57, 60)
        Me.PictureBox291.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox291.TabIndex = 84
        Me.PictureBox291.TabStop = False
        '
        'GroupBox19
        '
        Me.GroupBox19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox19.Controls.Add(Me.Label559)
        Me.GroupBox19.Controls.Add(Me.CheckBox48)
        Me.GroupBox19.Controls.Add(Me.Label269)
        Me.GroupBox19.Controls.Add(Me.CheckBox49)
        Me.GroupBox19.Controls.Add(Me.Label271)
        Me.GroupBox19.Controls.Add(Me.Button19)
        Me.GroupBox19.Controls.Add(Me.Label217)
        Me.GroupBox19.Controls.Add(Me.Label218)
        Me.GroupBox19.Controls.Add(Me.Label220)
        Me.GroupBox19.Controls.Add(Me.Label222)
        Me.GroupBox19.Controls.Add(Me.Label224)
        Me.GroupBox19.Controls.Add(Me.Label226)
        Me.GroupBox19.Controls.Add(Me.Label227)
        Me.GroupBox19.Controls.Add(Me.Label228)
        Me.GroupBox19.Controls.Add(Me.PictureBox319)
        Me.GroupBox19.Controls.Add(Me.PictureBox270)
        Me.GroupBox19.Controls.Add(Me.PictureBox227)
        Me.GroupBox19.Controls.Add(Me.PictureBox187)
        Me.GroupBox19.Controls.Add(Me.PictureBox188)
        Me.GroupBox19.Controls.Add(Me.PictureBox93)
        Me.GroupBox19.Controls.Add(Me.PictureBox94)
        Me.GroupBox19.Controls.Add(Me.PictureBox24)
        Me.GroupBox19.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox19.ForeColor = System.Drawing.Color.Black
        Me.GroupBox19.Location = New System.Drawing.Point(6, 274)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(183, 232)
        Me.GroupBox19.TabIndex = 48
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "کنسول شماره 24"
        '
        'Label559
        '
        Me.Label559.AutoSize = True
        Me.Label559.BackColor = System.Drawing.Color.Transparent
        Me.Label559.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label559.Location = New System.Drawing.Point(8, 117)
        Me.Label559.Name = "Label559"
        Me.Label559.Size = New System.Drawing.Size(14, 16)
        Me.Label559.TabIndex = 84
        Me.Label559.Text = "-"
        '
        'CheckBox48
        '
        Me.CheckBox48.AutoSize = True
        Me.CheckBox48.Location = New System.Drawing.Point(123, 169)
        Me.CheckBox48.Name = "CheckBox48"
        Me.CheckBox48.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox48.TabIndex = 80
        Me.CheckBox48.UseVisualStyleBackColor = True
        Me.CheckBox48.Visible = False
        '
        'Label269
        '
        Me.Label269.AutoSize = True
        Me.Label269.Location = New System.Drawing.Point(17, 165)
        Me.Label269.Name = "Label269"
        Me.Label269.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label269.Size = New System.Drawing.Size(16, 16)
        Me.Label269.TabIndex = 78
        Me.Label269.Text = "0"
        Me.Label269.Visible = False
        '
        'CheckBox49
        '
        Me.CheckBox49.AutoSize = True
        Me.CheckBox49.Location = New System.Drawing.Point(123, 147)
        Me.CheckBox49.Name = "CheckBox49"
        Me.CheckBox49.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox49.TabIndex = 77
        Me.CheckBox49.UseVisualStyleBackColor = True
        Me.CheckBox49.Visible = False
        '
        'Label271
        '
        Me.Label271.AutoSize = True
        Me.Label271.Location = New System.Drawing.Point(17, 143)
        Me.Label271.Name = "Label271"
        Me.Label271.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label271.Size = New System.Drawing.Size(16, 16)
        Me.Label271.TabIndex = 75
        Me.Label271.Text = "0"
        Me.Label271.Visible = False
        '
        'Button19
        '
        Me.Button19.Location = New System.Drawing.Point(104, 186)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(75, 39)
        Me.Button19.TabIndex = 12
        Me.Button19.Text = "شروع"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Label217
        '
        Me.Label217.AutoSize = True
        Me.Label217.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label217.Location = New System.Drawing.Point(5, 117)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(16, 16)
        Me.Label217.TabIndex = 11
        Me.Label217.Text = "0"
        Me.Label217.Visible = False
        '
        'Label218
        '
        Me.Label218.AutoSize = True
        Me.Label218.BackColor = System.Drawing.Color.Transparent
        Me.Label218.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label218.Location = New System.Drawing.Point(122, 117)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(52, 16)
        Me.Label218.TabIndex = 10
        Me.Label218.Text = "کنسول"
        '
        'Label220
        '
        Me.Label220.AutoSize = True
        Me.Label220.BackColor = System.Drawing.Color.Transparent
        Me.Label220.Location = New System.Drawing.Point(5, 94)
        Me.Label220.Name = "Label220"
        Me.Label220.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label220.Size = New System.Drawing.Size(66, 16)
        Me.Label220.TabIndex = 8
        Me.Label220.Text = "00:00:00"
        '
        'Label222
        '
        Me.Label222.AutoSize = True
        Me.Label222.BackColor = System.Drawing.Color.Transparent
        Me.Label222.Location = New System.Drawing.Point(139, 92)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(35, 16)
        Me.Label222.TabIndex = 6
        Me.Label222.Text = "مدت"
        '
        'Label224
        '
        Me.Label224.AutoSize = True
        Me.Label224.BackColor = System.Drawing.Color.Transparent
        Me.Label224.Location = New System.Drawing.Point(127, 66)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(45, 16)
        Me.Label224.TabIndex = 4
        Me.Label224.Text = "شروع"
        '
        'Label226
        '
        Me.Label226.AutoSize = True
        Me.Label226.BackColor = System.Drawing.Color.Transparent
        Me.Label226.Location = New System.Drawing.Point(5, 71)
        Me.Label226.Name = "Label226"
        Me.Label226.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label226.Size = New System.Drawing.Size(66, 16)
        Me.Label226.TabIndex = 2
        Me.Label226.Text = "00:00:00"
        '
        'Label227
        '
        Me.Label227.AutoSize = True
        Me.Label227.BackColor = System.Drawing.Color.Transparent
        Me.Label227.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label227.ForeColor = System.Drawing.Color.Green
        Me.Label227.Location = New System.Drawing.Point(13, 47)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(20, 16)
        Me.Label227.TabIndex = 1
        Me.Label227.Text = "نام"
        '
        'Label228
        '
        Me.Label228.AutoSize = True
        Me.Label228.BackColor = System.Drawing.Color.Transparent
        Me.Label228.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label228.ForeColor = System.Drawing.Color.Blue
        Me.Label228.Location = New System.Drawing.Point(20, 27)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(52, 16)
        Me.Label228.TabIndex = 0
        Me.Label228.Text = "کد مشتری"
        '
        'PictureBox319
        '
        Me.PictureBox319.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox319.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox319.Image = My.Resources.Resources.GH__1_
        Me.PictureBox319.Location = New System.Drawing.Point(66, 201)
        Me.PictureBox319.Name = "PictureBox319"
        Me.PictureBox319.Size = New System.Drawing.Size(24, 26)
        Me.PictureBox319.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox319.TabIndex = 83
        Me.PictureBox319.TabStop = False
        '
        'PictureBox270
        '
        Me.PictureBox270.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox270.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox270.Image = CType(resources.GetObject("PictureBox270.Image"), System.Drawing.Image)
        Me.PictureBox270.Location = New System.Drawing.Point(6, 12)
        Me.PictureBox270.Name = "PictureBox270"
        Me.PictureBox270.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox270.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox270.TabIndex = 82
        Me.PictureBox270.TabStop = False
        '
        'PictureBox227
        '
        Me.PictureBox227.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox227.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox227.Image = CType(resources.GetObject("PictureBox227.Image"), System.Drawing.Image)
        Me.PictureBox227.Location = New System.Drawing.Point(10, 175)
        Me.PictureBox227.Name = "PictureBox227"
        Me.PictureBox227.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox227.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox227.TabIndex = 81
        Me.PictureBox227.TabStop = False
        '
        'PictureBox187
        '
        Me.PictureBox187.Image = CType(resources.GetObject("PictureBox187.Image"), System.Drawing.Image)
        Me.PictureBox187.Location = New System.Drawing.Point(93, 165)
        Me.PictureBox187.Name = "PictureBox187"
        Me.PictureBox187.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox187.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox187.TabIndex = 79
        Me.PictureBox187.TabStop = False
        Me.PictureBox187.Visible = False
        '
        'PictureBox188
        '
        Me.PictureBox188.Image = CType(resources.GetObject("PictureBox188.Image"), System.Drawing.Image)
        Me.PictureBox188.Location = New System.Drawing.Point(93, 143)
        Me.PictureBox188.Name = "PictureBox188"
        Me.PictureBox188.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox188.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox188.TabIndex = 76
        Me.PictureBox188.TabStop = False
        Me.PictureBox188.Visible = False
        '
        'PictureBox93
        '
        Me.PictureBox93.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox93.Image = CType(resources.GetObject("PictureBox93.Image"), System.Drawing.Image)
        Me.PictureBox93.Location = New System.Drawing.Point(107, 71)
        Me.PictureBox93.Name = "PictureBox93"
        Me.PictureBox93.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox93.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox93.TabIndex = 48
        Me.PictureBox93.TabStop = False
        '
        'PictureBox94
        '
        Me.PictureBox94.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox94.Image = CType(resources.GetObject("PictureBox94.Image"), System.Drawing.Image)
        Me.PictureBox94.Location = New System.Drawing.Point(142, 30)
        Me.PictureBox94.Name = "PictureBox94"
        Me.PictureBox94.Size = New System.Drawing.Size(18, 18)
        Me.PictureBox94.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox94.TabIndex = 47
        Me.PictureBox94.TabStop = False
        '
        'PictureBox24
        '
        Me.PictureBox24.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox24.Image = CType(resources.GetObject("PictureBox24.Image"), System.Drawing.Image)
        Me.PictureBox24.Location = New System.Drawing.Point(60, 120)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox24.TabIndex = 34
        Me.PictureBox24.TabStop = False
        '
        'GroupBox20
        '
        Me.GroupBox20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox20.Controls.Add(Me.Label558)
        Me.GroupBox20.Controls.Add(Me.CheckBox46)
        Me.GroupBox20.Controls.Add(Me.Button20)
        Me.GroupBox20.Controls.Add(Me.Label229)
        Me.GroupBox20.Controls.Add(Me.Label259)
        Me.GroupBox20.Controls.Add(Me.Label230)
        Me.GroupBox20.Controls.Add(Me.CheckBox47)
        Me.GroupBox20.Controls.Add(Me.Label232)
        Me.GroupBox20.Controls.Add(Me.Label267)
        Me.GroupBox20.Controls.Add(Me.Label234)
        Me.GroupBox20.Controls.Add(Me.Label236)
        Me.GroupBox20.Controls.Add(Me.Label238)
        Me.GroupBox20.Controls.Add(Me.Label239)
        Me.GroupBox20.Controls.Add(Me.Label240)
        Me.GroupBox20.Controls.Add(Me.PictureBox318)
        Me.GroupBox20.Controls.Add(Me.PictureBox269)
        Me.GroupBox20.Controls.Add(Me.PictureBox228)
        Me.GroupBox20.Controls.Add(Me.PictureBox185)
        Me.GroupBox20.Controls.Add(Me.PictureBox186)
        Me.GroupBox20.Controls.Add(Me.PictureBox96)
        Me.GroupBox20.Controls.Add(Me.PictureBox97)
        Me.GroupBox20.Controls.Add(Me.PictureBox23)
        Me.GroupBox20.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox20.ForeColor = System.Drawing.Color.Black
        Me.GroupBox20.Location = New System.Drawing.Point(195, 274)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(183, 232)
        Me.GroupBox20.TabIndex = 47
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "کنسول شماره 23"
        '
        'Label558
        '
        Me.Label558.AutoSize = True
        Me.Label558.BackColor = System.Drawing.Color.Transparent
        Me.Label558.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label558.Location = New System.Drawing.Point(8, 117)
        Me.Label558.Name = "Label558"
        Me.Label558.Size = New System.Drawing.Size(14, 16)
        Me.Label558.TabIndex = 90
        Me.Label558.Text = "-"
        '
        'CheckBox46
        '
        Me.CheckBox46.AutoSize = True
        Me.CheckBox46.Location = New System.Drawing.Point(124, 171)
        Me.CheckBox46.Name = "CheckBox46"
        Me.CheckBox46.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox46.TabIndex = 86
        Me.CheckBox46.UseVisualStyleBackColor = True
        Me.CheckBox46.Visible = False
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(104, 186)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(75, 39)
        Me.Button20.TabIndex = 12
        Me.Button20.Text = "شروع"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Label229
        '
        Me.Label229.AutoSize = True
        Me.Label229.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label229.Location = New System.Drawing.Point(5, 117)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(16, 16)
        Me.Label229.TabIndex = 11
        Me.Label229.Text = "0"
        Me.Label229.Visible = False
        '
        'Label259
        '
        Me.Label259.AutoSize = True
        Me.Label259.Location = New System.Drawing.Point(18, 167)
        Me.Label259.Name = "Label259"
        Me.Label259.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label259.Size = New System.Drawing.Size(16, 16)
        Me.Label259.TabIndex = 84
        Me.Label259.Text = "0"
        Me.Label259.Visible = False
        '
        'Label230
        '
        Me.Label230.AutoSize = True
        Me.Label230.BackColor = System.Drawing.Color.Transparent
        Me.Label230.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label230.Location = New System.Drawing.Point(122, 117)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(52, 16)
        Me.Label230.TabIndex = 10
        Me.Label230.Text = "کنسول"
        '
        'CheckBox47
        '
        Me.CheckBox47.AutoSize = True
        Me.CheckBox47.Location = New System.Drawing.Point(124, 149)
        Me.CheckBox47.Name = "CheckBox47"
        Me.CheckBox47.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox47.TabIndex = 83
        Me.CheckBox47.UseVisualStyleBackColor = True
        Me.CheckBox47.Visible = False
        '
        'Label232
        '
        Me.Label232.AutoSize = True
        Me.Label232.BackColor = System.Drawing.Color.Transparent
        Me.Label232.Location = New System.Drawing.Point(5, 94)
        Me.Label232.Name = "Label232"
        Me.Label232.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label232.Size = New System.Drawing.Size(66, 16)
        Me.Label232.TabIndex = 8
        Me.Label232.Text = "00:00:00"
        '
        'Label267
        '
        Me.Label267.AutoSize = True
        Me.Label267.Location = New System.Drawing.Point(18, 145)
        Me.Label267.Name = "Label267"
        Me.Label267.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label267.Size = New System.Drawing.Size(16, 16)
        Me.Label267.TabIndex = 81
        Me.Label267.Text = "0"
        Me.Label267.Visible = False
        '
        'Label234
        '
        Me.Label234.AutoSize = True
        Me.Label234.BackColor = System.Drawing.Color.Transparent
        Me.Label234.Location = New System.Drawing.Point(139, 92)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(35, 16)
        Me.Label234.TabIndex = 6
        Me.Label234.Text = "مدت"
        '
        'Label236
        '
        Me.Label236.AutoSize = True
        Me.Label236.BackColor = System.Drawing.Color.Transparent
        Me.Label236.Location = New System.Drawing.Point(127, 66)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(45, 16)
        Me.Label236.TabIndex = 4
        Me.Label236.Text = "شروع"
        '
        'Label238
        '
        Me.Label238.AutoSize = True
        Me.Label238.BackColor = System.Drawing.Color.Transparent
        Me.Label238.Location = New System.Drawing.Point(5, 71)
        Me.Label238.Name = "Label238"
        Me.Label238.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label238.Size = New System.Drawing.Size(66, 16)
        Me.Label238.TabIndex = 2
        Me.Label238.Text = "00:00:00"
        '
        'Label239
        '
        Me.Label239.AutoSize = True
        Me.Label239.BackColor = System.Drawing.Color.Transparent
        Me.Label239.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label239.ForeColor = System.Drawing.Color.Green
        Me.Label239.Location = New System.Drawing.Point(13, 47)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(20, 16)
        Me.Label239.TabIndex = 1
        Me.Label239.Text = "نام"
        '
        'Label240
        '
        Me.Label240.AutoSize = True
        Me.Label240.BackColor = System.Drawing.Color.Transparent
        Me.Label240.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label240.ForeColor = System.Drawing.Color.Blue
        Me.Label240.Location = New System.Drawing.Point(20, 27)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(52, 16)
        Me.Label240.TabIndex = 0
        Me.Label240.Text = "کد مشتری"
        '
        'PictureBox318
        '
        Me.PictureBox318.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox318.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox318.Image = My.Resources.Resources.GH__1_
        Me.PictureBox318.Location = New System.Drawing.Point(66, 201)
        Me.PictureBox318.Name = "PictureBox318"
        Me.PictureBox318.Size = New System.Drawing.Size(24, 26)
        Me.PictureBox318.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox318.TabIndex = 89
        Me.PictureBox318.TabStop = False
        '
        'PictureBox269
        '
        Me.PictureBox269.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox269.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox269.Image = CType(resources.GetObject("PictureBox269.Image"), System.Drawing.Image)
        Me.PictureBox269.Location = New System.Drawing.Point(6, 12)
        Me.PictureBox269.Name = "PictureBox269"
        Me.PictureBox269.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox269.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox269.TabIndex = 88
        Me.PictureBox269.TabStop = False
        '
        'PictureBox228
        '
        Me.PictureBox228.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox228.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox228.Image = CType(resources.GetObject("PictureBox228.Image"), System.Drawing.Image)
        Me.PictureBox228.Location = New System.Drawing.Point(10, 175)
        Me.PictureBox228.Name = "PictureBox228"
        Me.PictureBox228.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox228.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox228.TabIndex = 87
        Me.PictureBox228.TabStop = False
        '
        'PictureBox185
        '
        Me.PictureBox185.Image = CType(resources.GetObject("PictureBox185.Image"), System.Drawing.Image)
        Me.PictureBox185.Location = New System.Drawing.Point(94, 167)
        Me.PictureBox185.Name = "PictureBox185"
        Me.PictureBox185.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox185.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox185.TabIndex = 85
        Me.PictureBox185.TabStop = False
        Me.PictureBox185.Visible = False
        '
        'PictureBox186
        '
        Me.PictureBox186.Image = CType(resources.GetObject("PictureBox186.Image"), System.Drawing.Image)
        Me.PictureBox186.Location = New System.Drawing.Point(94, 145)
        Me.PictureBox186.Name = "PictureBox186"
        Me.PictureBox186.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox186.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox186.TabIndex = 82
        Me.PictureBox186.TabStop = False
        Me.PictureBox186.Visible = False
        '
        'PictureBox96
        '
        Me.PictureBox96.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox96.Image = CType(resources.GetObject("PictureBox96.Image"), System.Drawing.Image)
        Me.PictureBox96.Location = New System.Drawing.Point(107, 71)
        Me.PictureBox96.Name = "PictureBox96"
        Me.PictureBox96.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox96.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox96.TabIndex = 48
        Me.PictureBox96.TabStop = False
        '
        'PictureBox97
        '
        Me.PictureBox97.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox97.Image = CType(resources.GetObject("PictureBox97.Image"), System.Drawing.Image)
        Me.PictureBox97.Location = New System.Drawing.Point(142, 30)
        Me.PictureBox97.Name = "PictureBox97"
        Me.PictureBox97.Size = New System.Drawing.Size(18, 18)
        Me.PictureBox97.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox97.TabIndex = 47
        Me.PictureBox97.TabStop = False
        '
        'PictureBox23
        '
        Me.PictureBox23.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox23.Image = CType(resources.GetObject("PictureBox23.Image"), System.Drawing.Image)
        Me.PictureBox23.Location = New System.Drawing.Point(60, 120)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox23.TabIndex = 33
        Me.PictureBox23.TabStop = False
        '
        'GroupBox13
        '
        Me.GroupBox13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox13.Controls.Add(Me.Label553)
        Me.GroupBox13.Controls.Add(Me.CheckBox36)
        Me.GroupBox13.Controls.Add(Me.Label209)
        Me.GroupBox13.Controls.Add(Me.CheckBox37)
        Me.GroupBox13.Controls.Add(Me.Label211)
        Me.GroupBox13.Controls.Add(Me.Button13)
        Me.GroupBox13.Controls.Add(Me.Label145)
        Me.GroupBox13.Controls.Add(Me.Label146)
        Me.GroupBox13.Controls.Add(Me.Label148)
        Me.GroupBox13.Controls.Add(Me.Label150)
        Me.GroupBox13.Controls.Add(Me.Label152)
        Me.GroupBox13.Controls.Add(Me.Label154)
        Me.GroupBox13.Controls.Add(Me.Label155)
        Me.GroupBox13.Controls.Add(Me.Label156)
        Me.GroupBox13.Controls.Add(Me.PictureBox313)
        Me.GroupBox13.Controls.Add(Me.PictureBox264)
        Me.GroupBox13.Controls.Add(Me.PictureBox226)
        Me.GroupBox13.Controls.Add(Me.PictureBox104)
        Me.GroupBox13.Controls.Add(Me.PictureBox107)
        Me.GroupBox13.Controls.Add(Me.PictureBox90)
        Me.GroupBox13.Controls.Add(Me.PictureBox91)
        Me.GroupBox13.Controls.Add(Me.PictureBox18)
        Me.GroupBox13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox13.ForeColor = System.Drawing.Color.Black
        Me.GroupBox13.Location = New System.Drawing.Point(6, 2)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(183, 232)
        Me.GroupBox13.TabIndex = 42
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "کنسول شماره 18"
        '
        'Label553
        '
        Me.Label553.AutoSize = True
        Me.Label553.BackColor = System.Drawing.Color.Transparent
        Me.Label553.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label553.Location = New System.Drawing.Point(8, 117)
        Me.Label553.Name = "Label553"
        Me.Label553.Size = New System.Drawing.Size(14, 16)
        Me.Label553.TabIndex = 84
        Me.Label553.Text = "-"
        '
        'CheckBox36
        '
        Me.CheckBox36.AutoSize = True
        Me.CheckBox36.Location = New System.Drawing.Point(124, 171)
        Me.CheckBox36.Name = "CheckBox36"
        Me.CheckBox36.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox36.TabIndex = 80
        Me.CheckBox36.UseVisualStyleBackColor = True
        Me.CheckBox36.Visible = False
        '
        'Label209
        '
        Me.Label209.AutoSize = True
        Me.Label209.Location = New System.Drawing.Point(18, 167)
        Me.Label209.Name = "Label209"
        Me.Label209.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label209.Size = New System.Drawing.Size(16, 16)
        Me.Label209.TabIndex = 78
        Me.Label209.Text = "0"
        Me.Label209.Visible = False
        '
        'CheckBox37
        '
        Me.CheckBox37.AutoSize = True
        Me.CheckBox37.Location = New System.Drawing.Point(124, 149)
        Me.CheckBox37.Name = "CheckBox37"
        Me.CheckBox37.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox37.TabIndex = 77
        Me.CheckBox37.UseVisualStyleBackColor = True
        Me.CheckBox37.Visible = False
        '
        'Label211
        '
        Me.Label211.AutoSize = True
        Me.Label211.Location = New System.Drawing.Point(18, 145)
        Me.Label211.Name = "Label211"
        Me.Label211.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label211.Size = New System.Drawing.Size(16, 16)
        Me.Label211.TabIndex = 75
        Me.Label211.Text = "0"
        Me.Label211.Visible = False
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(104, 186)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(75, 39)
        Me.Button13.TabIndex = 12
        Me.Button13.Text = "شروع"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label145.Location = New System.Drawing.Point(5, 117)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(16, 16)
        Me.Label145.TabIndex = 11
        Me.Label145.Text = "0"
        Me.Label145.Visible = False
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.BackColor = System.Drawing.Color.Transparent
        Me.Label146.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label146.Location = New System.Drawing.Point(122, 117)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(52, 16)
        Me.Label146.TabIndex = 10
        Me.Label146.Text = "کنسول"
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.BackColor = System.Drawing.Color.Transparent
        Me.Label148.Location = New System.Drawing.Point(5, 94)
        Me.Label148.Name = "Label148"
        Me.Label148.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label148.Size = New System.Drawing.Size(66, 16)
        Me.Label148.TabIndex = 8
        Me.Label148.Text = "00:00:00"
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.BackColor = System.Drawing.Color.Transparent
        Me.Label150.Location = New System.Drawing.Point(139, 92)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(35, 16)
        Me.Label150.TabIndex = 6
        Me.Label150.Text = "مدت"
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.BackColor = System.Drawing.Color.Transparent
        Me.Label152.Location = New System.Drawing.Point(127, 66)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(45, 16)
        Me.Label152.TabIndex = 4
        Me.Label152.Text = "شروع"
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.BackColor = System.Drawing.Color.Transparent
        Me.Label154.Location = New System.Drawing.Point(5, 71)
        Me.Label154.Name = "Label154"
        Me.Label154.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label154.Size = New System.Drawing.Size(66, 16)
        Me.Label154.TabIndex = 2
        Me.Label154.Text = "00:00:00"
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.BackColor = System.Drawing.Color.Transparent
        Me.Label155.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label155.ForeColor = System.Drawing.Color.Green
        Me.Label155.Location = New System.Drawing.Point(13, 47)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(20, 16)
        Me.Label155.TabIndex = 1
        Me.Label155.Text = "نام"
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.BackColor = System.Drawing.Color.Transparent
        Me.Label156.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label156.ForeColor = System.Drawing.Color.Blue
        Me.Label156.Location = New System.Drawing.Point(13, 31)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(52, 16)
        Me.Label156.TabIndex = 0
        Me.Label156.Text = "کد مشتری"
        '
        'PictureBox313
        '
        Me.PictureBox313.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox313.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox313.Image = My.Resources.Resources.GH__1_
        Me.PictureBox313.Location = New System.Drawing.Point(66, 199)
        Me.PictureBox313.Name = "PictureBox313"
        Me.PictureBox313.Size = New System.Drawing.Size(24, 26)
        Me.PictureBox313.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox313.TabIndex = 83
        Me.PictureBox313.TabStop = False
        '
        'PictureBox264
        '
        Me.PictureBox264.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox264.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox264.Image = CType(resources.GetObject("PictureBox264.Image"), System.Drawing.Image)
        Me.PictureBox264.Location = New System.Drawing.Point(6, 12)
        Me.PictureBox264.Name = "PictureBox264"
        Me.PictureBox264.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox264.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox264.TabIndex = 82
        Me.PictureBox264.TabStop = False
        '
        'PictureBox226
        '
        Me.PictureBox226.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox226.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox226.Image = CType(resources.GetObject("PictureBox226.Image"), System.Drawing.Image)
        Me.PictureBox226.Location = New System.Drawing.Point(10, 175)
        Me.PictureBox226.Name = "PictureBox226"
        Me.PictureBox226.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox226.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox226.TabIndex = 81
        Me.PictureBox226.TabStop = False
        '
        'PictureBox104
        '
        Me.PictureBox104.Image = CType(resources.GetObject("PictureBox104.Image"), System.Drawing.Image)
        Me.PictureBox104.Location = New System.Drawing.Point(94, 167)
        Me.PictureBox104.Name = "PictureBox104"
        Me.PictureBox104.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox104.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox104.TabIndex = 79
        Me.PictureBox104.TabStop = False
        Me.PictureBox104.Visible = False
        '
        'PictureBox107
        '
        Me.PictureBox107.Image = CType(resources.GetObject("PictureBox107.Image"), System.Drawing.Image)
        Me.PictureBox107.Location = New System.Drawing.Point(94, 145)
        Me.PictureBox107.Name = "PictureBox107"
        Me.PictureBox107.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox107.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox107.TabIndex = 76
        Me.PictureBox107.TabStop = False
        Me.PictureBox107.Visible = False
        '
        'PictureBox90
        '
        Me.PictureBox90.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox90.Image = CType(resources.GetObject("PictureBox90.Image"), System.Drawing.Image)
        Me.PictureBox90.Location = New System.Drawing.Point(107, 71)
        Me.PictureBox90.Name = "PictureBox90"
        Me.PictureBox90.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox90.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox90.TabIndex = 48
        Me.PictureBox90.TabStop = False
        '
        'PictureBox91
        '
        Me.PictureBox91.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox91.Image = CType(resources.GetObject("PictureBox91.Image"), System.Drawing.Image)
        Me.PictureBox91.Location = New System.Drawing.Point(142, 30)
        Me.PictureBox91.Name = "PictureBox91"
        Me.PictureBox91.Size = New System.Drawing.Size(18, 18)
        Me.PictureBox91.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox91.TabIndex = 47
        Me.PictureBox91.TabStop = False
        '
        'PictureBox18
        '
        Me.PictureBox18.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox18.Image = CType(resources.GetObject("PictureBox18.Image"), System.Drawing.Image)
        Me.PictureBox18.Location = New System.Drawing.Point(60, 120)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox18.TabIndex = 28
        Me.PictureBox18.TabStop = False
        '
        'GroupBox14
        '
        Me.GroupBox14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox14.Controls.Add(Me.Label552)
        Me.GroupBox14.Controls.Add(Me.CheckBox34)
        Me.GroupBox14.Controls.Add(Me.Label199)
        Me.GroupBox14.Controls.Add(Me.CheckBox35)
        Me.GroupBox14.Controls.Add(Me.Label207)
        Me.GroupBox14.Controls.Add(Me.Button14)
        Me.GroupBox14.Controls.Add(Me.Label437)
        Me.GroupBox14.Controls.Add(Me.Label157)
        Me.GroupBox14.Controls.Add(Me.Label436)
        Me.GroupBox14.Controls.Add(Me.Label158)
        Me.GroupBox14.Controls.Add(Me.Label160)
        Me.GroupBox14.Controls.Add(Me.Label162)
        Me.GroupBox14.Controls.Add(Me.Label164)
        Me.GroupBox14.Controls.Add(Me.Label166)
        Me.GroupBox14.Controls.Add(Me.Label167)
        Me.GroupBox14.Controls.Add(Me.Label168)
        Me.GroupBox14.Controls.Add(Me.PictureBox312)
        Me.GroupBox14.Controls.Add(Me.PictureBox263)
        Me.GroupBox14.Controls.Add(Me.PictureBox225)
        Me.GroupBox14.Controls.Add(Me.PictureBox98)
        Me.GroupBox14.Controls.Add(Me.PictureBox101)
        Me.GroupBox14.Controls.Add(Me.PictureBox87)
        Me.GroupBox14.Controls.Add(Me.PictureBox88)
        Me.GroupBox14.Controls.Add(Me.PictureBox17)
        Me.GroupBox14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox14.ForeColor = System.Drawing.Color.Black
        Me.GroupBox14.Location = New System.Drawing.Point(195, 2)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(183, 232)
        Me.GroupBox14.TabIndex = 41
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "کنسول شماره 17"
        '
        'Label552
        '
        Me.Label552.AutoSize = True
        Me.Label552.BackColor = System.Drawing.Color.Transparent
        Me.Label552.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label552.Location = New System.Drawing.Point(8, 117)
        Me.Label552.Name = "Label552"
        Me.Label552.Size = New System.Drawing.Size(14, 16)
        Me.Label552.TabIndex = 84
        Me.Label552.Text = "-"
        '
        'CheckBox34
        '
        Me.CheckBox34.AutoSize = True
        Me.CheckBox34.Location = New System.Drawing.Point(124, 169)
        Me.CheckBox34.Name = "CheckBox34"
        Me.CheckBox34.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox34.TabIndex = 80
        Me.CheckBox34.UseVisualStyleBackColor = True
        Me.CheckBox34.Visible = False
        '
        'Label199
        '
        Me.Label199.AutoSize = True
        Me.Label199.Location = New System.Drawing.Point(18, 165)
        Me.Label199.Name = "Label199"
        Me.Label199.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label199.Size = New System.Drawing.Size(16, 16)
        Me.Label199.TabIndex = 78
        Me.Label199.Text = "0"
        Me.Label199.Visible = False
        '
        'CheckBox35
        '
        Me.CheckBox35.AutoSize = True
        Me.CheckBox35.Location = New System.Drawing.Point(124, 147)
        Me.CheckBox35.Name = "CheckBox35"
        Me.CheckBox35.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox35.TabIndex = 77
        Me.CheckBox35.UseVisualStyleBackColor = True
        Me.CheckBox35.Visible = False
        '
        'Label207
        '
        Me.Label207.AutoSize = True
        Me.Label207.Location = New System.Drawing.Point(18, 143)
        Me.Label207.Name = "Label207"
        Me.Label207.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label207.Size = New System.Drawing.Size(16, 16)
        Me.Label207.TabIndex = 75
        Me.Label207.Text = "0"
        Me.Label207.Visible = False
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(104, 186)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(75, 39)
        Me.Button14.TabIndex = 12
        Me.Button14.Text = "شروع"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Label437
        '
        Me.Label437.AutoSize = True
        Me.Label437.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label437.Location = New System.Drawing.Point(677, 119)
        Me.Label437.Name = "Label437"
        Me.Label437.Size = New System.Drawing.Size(16, 16)
        Me.Label437.TabIndex = 11
        Me.Label437.Text = "0"
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label157.Location = New System.Drawing.Point(5, 117)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(16, 16)
        Me.Label157.TabIndex = 11
        Me.Label157.Text = "0"
        Me.Label157.Visible = False
        '
        'Label436
        '
        Me.Label436.AutoSize = True
        Me.Label436.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label436.Location = New System.Drawing.Point(766, 121)
        Me.Label436.Name = "Label436"
        Me.Label436.Size = New System.Drawing.Size(83, 16)
        Me.Label436.TabIndex = 10
        Me.Label436.Text = "دسته اضافه"
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.BackColor = System.Drawing.Color.Transparent
        Me.Label158.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label158.Location = New System.Drawing.Point(122, 117)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(52, 16)
        Me.Label158.TabIndex = 10
        Me.Label158.Text = "کنسول"
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.BackColor = System.Drawing.Color.Transparent
        Me.Label160.Location = New System.Drawing.Point(5, 94)
        Me.Label160.Name = "Label160"
        Me.Label160.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label160.Size = New System.Drawing.Size(66, 16)
        Me.Label160.TabIndex = 8
        Me.Label160.Text = "00:00:00"
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.BackColor = System.Drawing.Color.Transparent
        Me.Label162.Location = New System.Drawing.Point(139, 92)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(35, 16)
        Me.Label162.TabIndex = 6
        Me.Label162.Text = "مدت"
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.BackColor = System.Drawing.Color.Transparent
        Me.Label164.Location = New System.Drawing.Point(127, 66)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(45, 16)
        Me.Label164.TabIndex = 4
        Me.Label164.Text = "شروع"
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.BackColor = System.Drawing.Color.Transparent
        Me.Label166.Location = New System.Drawing.Point(5, 71)
        Me.Label166.Name = "Label166"
        Me.Label166.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label166.Size = New System.Drawing.Size(66, 16)
        Me.Label166.TabIndex = 2
        Me.Label166.Text = "00:00:00"
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.BackColor = System.Drawing.Color.Transparent
        Me.Label167.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label167.ForeColor = System.Drawing.Color.Green
        Me.Label167.Location = New System.Drawing.Point(13, 47)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(20, 16)
        Me.Label167.TabIndex = 1
        Me.Label167.Text = "نام"
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.BackColor = System.Drawing.Color.Transparent
        Me.Label168.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label168.ForeColor = System.Drawing.Color.Blue
        Me.Label168.Location = New System.Drawing.Point(13, 31)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(52, 16)
        Me.Label168.TabIndex = 0
        Me.Label168.Text = "کد مشتری"
        '
        'PictureBox312
        '
        Me.PictureBox312.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox312.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox312.Image = My.Resources.Resources.GH__1_
        Me.PictureBox312.Location = New System.Drawing.Point(66, 201)
        Me.PictureBox312.Name = "PictureBox312"
        Me.PictureBox312.Size = New System.Drawing.Size(24, 26)
        Me.PictureBox312.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox312.TabIndex = 83
        Me.PictureBox312.TabStop = False
        '
        'PictureBox263
        '
        Me.PictureBox263.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox263.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox263.Image = CType(resources.GetObject("PictureBox263.Image"), System.Drawing.Image)
        Me.PictureBox263.Location = New System.Drawing.Point(6, 12)
        Me.PictureBox263.Name = "PictureBox263"
        Me.PictureBox263.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox263.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox263.TabIndex = 82
        Me.PictureBox263.TabStop = False
        '
        'PictureBox225
        '
        Me.PictureBox225.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox225.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox225.Image = CType(resources.GetObject("PictureBox225.Image"), System.Drawing.Image)
        Me.PictureBox225.Location = New System.Drawing.Point(10, 175)
        Me.PictureBox225.Name = "PictureBox225"
        Me.PictureBox225.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox225.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox225.TabIndex = 81
        Me.PictureBox225.TabStop = False
        '
        'PictureBox98
        '
        Me.PictureBox98.Image = CType(resources.GetObject("PictureBox98.Image"), System.Drawing.Image)
        Me.PictureBox98.Location = New System.Drawing.Point(94, 165)
        Me.PictureBox98.Name = "PictureBox98"
        Me.PictureBox98.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox98.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox98.TabIndex = 79
        Me.PictureBox98.TabStop = False
        Me.PictureBox98.Visible = False
        '
        'PictureBox101
        '
        Me.PictureBox101.Image = CType(resources.GetObject("PictureBox101.Image"), System.Drawing.Image)
        Me.PictureBox101.Location = New System.Drawing.Point(94, 143)
        Me.PictureBox101.Name = "PictureBox101"
        Me.PictureBox101.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox101.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox101.TabIndex = 76
        Me.PictureBox101.TabStop = False
        Me.PictureBox101.Visible = False
        '
        'PictureBox87
        '
        Me.PictureBox87.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox87.Image = CType(resources.GetObject("PictureBox87.Image"), System.Drawing.Image)
        Me.PictureBox87.Location = New System.Drawing.Point(107, 71)
        Me.PictureBox87.Name = "PictureBox87"
        Me.PictureBox87.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox87.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox87.TabIndex = 48
        Me.PictureBox87.TabStop = False
        '
        'PictureBox88
        '
        Me.PictureBox88.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox88.Image = CType(resources.GetObject("PictureBox88.Image"), System.Drawing.Image)
        Me.PictureBox88.Location = New System.Drawing.Point(142, 30)
        Me.PictureBox88.Name = "PictureBox88"
        Me.PictureBox88.Size = New System.Drawing.Size(18, 18)
        Me.PictureBox88.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox88.TabIndex = 47
        Me.PictureBox88.TabStop = False
        '
        'PictureBox17
        '
        Me.PictureBox17.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox17.Image = CType(resources.GetObject("PictureBox17.Image"), System.Drawing.Image)
        Me.PictureBox17.Location = New System.Drawing.Point(60, 120)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox17.TabIndex = 27
        Me.PictureBox17.TabStop = False
        '
        'GroupBox21
        '
        Me.GroupBox21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox21.Controls.Add(Me.Label557)
        Me.GroupBox21.Controls.Add(Me.CheckBox44)
        Me.GroupBox21.Controls.Add(Me.Label255)
        Me.GroupBox21.Controls.Add(Me.CheckBox45)
        Me.GroupBox21.Controls.Add(Me.Label257)
        Me.GroupBox21.Controls.Add(Me.Button21)
        Me.GroupBox21.Controls.Add(Me.Label241)
        Me.GroupBox21.Controls.Add(Me.Label242)
        Me.GroupBox21.Controls.Add(Me.Label244)
        Me.GroupBox21.Controls.Add(Me.Label246)
        Me.GroupBox21.Controls.Add(Me.Label248)
        Me.GroupBox21.Controls.Add(Me.Label250)
        Me.GroupBox21.Controls.Add(Me.Label251)
        Me.GroupBox21.Controls.Add(Me.Label252)
        Me.GroupBox21.Controls.Add(Me.PictureBox317)
        Me.GroupBox21.Controls.Add(Me.PictureBox268)
        Me.GroupBox21.Controls.Add(Me.PictureBox229)
        Me.GroupBox21.Controls.Add(Me.PictureBox183)
        Me.GroupBox21.Controls.Add(Me.PictureBox184)
        Me.GroupBox21.Controls.Add(Me.PictureBox99)
        Me.GroupBox21.Controls.Add(Me.PictureBox100)
        Me.GroupBox21.Controls.Add(Me.PictureBox22)
        Me.GroupBox21.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox21.ForeColor = System.Drawing.Color.Black
        Me.GroupBox21.Location = New System.Drawing.Point(383, 274)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(183, 232)
        Me.GroupBox21.TabIndex = 46
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "کنسول شماره 22"
        '
        'Label557
        '
        Me.Label557.AutoSize = True
        Me.Label557.BackColor = System.Drawing.Color.Transparent
        Me.Label557.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label557.Location = New System.Drawing.Point(8, 117)
        Me.Label557.Name = "Label557"
        Me.Label557.Size = New System.Drawing.Size(14, 16)
        Me.Label557.TabIndex = 84
        Me.Label557.Text = "-"
        '
        'CheckBox44
        '
        Me.CheckBox44.AutoSize = True
        Me.CheckBox44.Location = New System.Drawing.Point(124, 167)
        Me.CheckBox44.Name = "CheckBox44"
        Me.CheckBox44.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox44.TabIndex = 80
        Me.CheckBox44.UseVisualStyleBackColor = True
        Me.CheckBox44.Visible = False
        '
        'Label255
        '
        Me.Label255.AutoSize = True
        Me.Label255.Location = New System.Drawing.Point(18, 163)
        Me.Label255.Name = "Label255"
        Me.Label255.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label255.Size = New System.Drawing.Size(16, 16)
        Me.Label255.TabIndex = 78
        Me.Label255.Text = "0"
        Me.Label255.Visible = False
        '
        'CheckBox45
        '
        Me.CheckBox45.AutoSize = True
        Me.CheckBox45.Location = New System.Drawing.Point(124, 145)
        Me.CheckBox45.Name = "CheckBox45"
        Me.CheckBox45.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox45.TabIndex = 77
        Me.CheckBox45.UseVisualStyleBackColor = True
        Me.CheckBox45.Visible = False
        '
        'Label257
        '
        Me.Label257.AutoSize = True
        Me.Label257.Location = New System.Drawing.Point(18, 141)
        Me.Label257.Name = "Label257"
        Me.Label257.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label257.Size = New System.Drawing.Size(16, 16)
        Me.Label257.TabIndex = 75
        Me.Label257.Text = "0"
        Me.Label257.Visible = False
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(104, 186)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(75, 39)
        Me.Button21.TabIndex = 12
        Me.Button21.Text = "شروع"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Label241
        '
        Me.Label241.AutoSize = True
        Me.Label241.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label241.Location = New System.Drawing.Point(5, 117)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(16, 16)
        Me.Label241.TabIndex = 11
        Me.Label241.Text = "0"
        Me.Label241.Visible = False
        '
        'Label242
        '
        Me.Label242.AutoSize = True
        Me.Label242.BackColor = System.Drawing.Color.Transparent
        Me.Label242.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label242.Location = New System.Drawing.Point(122, 117)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(52, 16)
        Me.Label242.TabIndex = 10
        Me.Label242.Text = "کنسول"
        '
        'Label244
        '
        Me.Label244.AutoSize = True
        Me.Label244.BackColor = System.Drawing.Color.Transparent
        Me.Label244.Location = New System.Drawing.Point(5, 94)
        Me.Label244.Name = "Label244"
        Me.Label244.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label244.Size = New System.Drawing.Size(66, 16)
        Me.Label244.TabIndex = 8
        Me.Label244.Text = "00:00:00"
        '
        'Label246
        '
        Me.Label246.AutoSize = True
        Me.Label246.BackColor = System.Drawing.Color.Transparent
        Me.Label246.Location = New System.Drawing.Point(139, 92)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(35, 16)
        Me.Label246.TabIndex = 6
        Me.Label246.Text = "مدت"
        '
        'Label248
        '
        Me.Label248.AutoSize = True
        Me.Label248.BackColor = System.Drawing.Color.Transparent
        Me.Label248.Location = New System.Drawing.Point(127, 66)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(45, 16)
        Me.Label248.TabIndex = 4
        Me.Label248.Text = "شروع"
        '
        'Label250
        '
        Me.Label250.AutoSize = True
        Me.Label250.BackColor = System.Drawing.Color.Transparent
        Me.Label250.Location = New System.Drawing.Point(5, 71)
        Me.Label250.Name = "Label250"
        Me.Label250.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label250.Size = New System.Drawing.Size(66, 16)
        Me.Label250.TabIndex = 2
        Me.Label250.Text = "00:00:00"
        '
        'Label251
        '
        Me.Label251.AutoSize = True
        Me.Label251.BackColor = System.Drawing.Color.Transparent
        Me.Label251.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label251.ForeColor = System.Drawing.Color.Green
        Me.Label251.Location = New System.Drawing.Point(13, 47)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(20, 16)
        Me.Label251.TabIndex = 1
        Me.Label251.Text = "نام"
        '
        'Label252
        '
        Me.Label252.AutoSize = True
        Me.Label252.BackColor = System.Drawing.Color.Transparent
        Me.Label252.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label252.ForeColor = System.Drawing.Color.Blue
        Me.Label252.Location = New System.Drawing.Point(20, 27)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(52, 16)
        Me.Label252.TabIndex = 0
        Me.Label252.Text = "کد مشتری"
        '
        'PictureBox317
        '
        Me.PictureBox317.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox317.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox317.Image = My.Resources.Resources.GH__1_
        Me.PictureBox317.Location = New System.Drawing.Point(66, 200)
        Me.PictureBox317.Name = "PictureBox317"
        Me.PictureBox317.Size = New System.Drawing.Size(24, 26)
        Me.PictureBox317.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox317.TabIndex = 83
        Me.PictureBox317.TabStop = False
    End Sub

End Class
