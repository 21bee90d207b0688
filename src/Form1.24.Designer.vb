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

    End Sub
End Class
