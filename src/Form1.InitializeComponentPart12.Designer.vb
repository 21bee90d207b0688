Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Button53.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button53.Location = New System.Drawing.Point(438, 398)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(167, 36)
        Me.Button53.TabIndex = 81
        Me.Button53.Text = "ثبت"
        Me.Button53.UseVisualStyleBackColor = True
        '
        'Label478
        '
        Me.Label478.AutoSize = True
        Me.Label478.Location = New System.Drawing.Point(1013, 114)
        Me.Label478.Name = "Label478"
        Me.Label478.Size = New System.Drawing.Size(38, 16)
        Me.Label478.TabIndex = 67
        Me.Label478.Text = "آدرس"
        '
        'Label482
        '
        Me.Label482.AutoSize = True
        Me.Label482.Location = New System.Drawing.Point(924, 367)
        Me.Label482.Name = "Label482"
        Me.Label482.Size = New System.Drawing.Size(129, 16)
        Me.Label482.TabIndex = 75
        Me.Label482.Text = "تاریخ و ساعت برگشت"
        '
        'Label476
        '
        Me.Label476.AutoSize = True
        Me.Label476.Location = New System.Drawing.Point(987, 34)
        Me.Label476.Name = "Label476"
        Me.Label476.Size = New System.Drawing.Size(70, 16)
        Me.Label476.TabIndex = 63
        Me.Label476.Text = "نام مشتری"
        '
        'TextBox34
        '
        Me.TextBox34.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox34.ForeColor = System.Drawing.Color.Blue
        Me.TextBox34.Location = New System.Drawing.Point(687, 364)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(214, 23)
        Me.TextBox34.TabIndex = 74
        Me.TextBox34.Text = "ساعت 12 چهارده بهمن"
        '
        'Label480
        '
        Me.Label480.AutoSize = True
        Me.Label480.Location = New System.Drawing.Point(789, 238)
        Me.Label480.Name = "Label480"
        Me.Label480.Size = New System.Drawing.Size(277, 16)
        Me.Label480.TabIndex = 71
        Me.Label480.Text = "شرح کنسول و یا  تجهیزات تحویل شده به مشتری"
        '
        'TextBox30
        '
        Me.TextBox30.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox30.ForeColor = System.Drawing.Color.Blue
        Me.TextBox30.Location = New System.Drawing.Point(438, 106)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(535, 23)
        Me.TextBox30.TabIndex = 66
        '
        'CheckBox74
        '
        Me.CheckBox74.AutoSize = True
        Me.CheckBox74.Location = New System.Drawing.Point(769, 412)
        Me.CheckBox74.Name = "CheckBox74"
        Me.CheckBox74.Size = New System.Drawing.Size(92, 20)
        Me.CheckBox74.TabIndex = 80
        Me.CheckBox74.Text = "تسویه شده"
        Me.CheckBox74.UseVisualStyleBackColor = True
        '
        'TextBox31
        '
        Me.TextBox31.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox31.ForeColor = System.Drawing.Color.Blue
        Me.TextBox31.Location = New System.Drawing.Point(770, 153)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(131, 23)
        Me.TextBox31.TabIndex = 68
        Me.TextBox31.Text = "کارت ملی"
        '
        'TextBox32
        '
        Me.TextBox32.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox32.ForeColor = System.Drawing.Color.Blue
        Me.TextBox32.Location = New System.Drawing.Point(438, 209)
        Me.TextBox32.Multiline = True
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox32.Size = New System.Drawing.Size(330, 82)
        Me.TextBox32.TabIndex = 70
        '
        'TextBox35
        '
        Me.TextBox35.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox35.ForeColor = System.Drawing.Color.Blue
        Me.TextBox35.Location = New System.Drawing.Point(873, 409)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(100, 23)
        Me.TextBox35.TabIndex = 76
        Me.TextBox35.Text = "0"
        '
        'TextBox29
        '
        Me.TextBox29.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox29.ForeColor = System.Drawing.Color.Blue
        Me.TextBox29.Location = New System.Drawing.Point(803, 67)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(170, 23)
        Me.TextBox29.TabIndex = 64
        '
        'Label481
        '
        Me.Label481.AutoSize = True
        Me.Label481.Location = New System.Drawing.Point(931, 329)
        Me.Label481.Name = "Label481"
        Me.Label481.Size = New System.Drawing.Size(120, 16)
        Me.Label481.TabIndex = 73
        Me.Label481.Text = "تاریخ و ساعت تحویل"
        '
        'TextBox33
        '
        Me.TextBox33.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox33.ForeColor = System.Drawing.Color.Blue
        Me.TextBox33.Location = New System.Drawing.Point(687, 321)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(214, 23)
        Me.TextBox33.TabIndex = 72
        Me.TextBox33.Text = "ساعت 11 دهم بهمن"
        '
        'Label477
        '
        Me.Label477.AutoSize = True
        Me.Label477.Location = New System.Drawing.Point(987, 75)
        Me.Label477.Name = "Label477"
        Me.Label477.Size = New System.Drawing.Size(74, 16)
        Me.Label477.TabIndex = 65
        Me.Label477.Text = "شماره تلفن"
        '
        'Label483
        '
        Me.Label483.AutoSize = True
        Me.Label483.Location = New System.Drawing.Point(990, 416)
        Me.Label483.Name = "Label483"
        Me.Label483.Size = New System.Drawing.Size(62, 16)
        Me.Label483.TabIndex = 77
        Me.Label483.Text = "مبلغ کرایه"
        '
        'Label479
        '
        Me.Label479.AutoSize = True
        Me.Label479.Location = New System.Drawing.Point(911, 161)
        Me.Label479.Name = "Label479"
        Me.Label479.Size = New System.Drawing.Size(155, 16)
        Me.Label479.TabIndex = 69
        Me.Label479.Text = "مدرک شناسایی ارائه شده"
        '
        'TabPage16
        '
        Me.TabPage16.BackColor = System.Drawing.Color.LightGray
        Me.TabPage16.Controls.Add(Me.GroupBox52)
        Me.TabPage16.Controls.Add(Me.Label492)
        Me.TabPage16.Controls.Add(Me.ListBox13)
        Me.TabPage16.Controls.Add(Me.PictureBox340)
        Me.TabPage16.Controls.Add(Me.Button54)
        Me.TabPage16.Location = New System.Drawing.Point(4, 25)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage16.Size = New System.Drawing.Size(1111, 459)
        Me.TabPage16.TabIndex = 1
        Me.TabPage16.Text = "گزارش"
        '
        'GroupBox52
        '
        Me.GroupBox52.Controls.Add(Me.TextBox36)
        Me.GroupBox52.Controls.Add(Me.Label491)
        Me.GroupBox52.Controls.Add(Me.TextBox37)
        Me.GroupBox52.Controls.Add(Me.Label490)
        Me.GroupBox52.Controls.Add(Me.Label489)
        Me.GroupBox52.Controls.Add(Me.Label501)
        Me.GroupBox52.Controls.Add(Me.Label488)
        Me.GroupBox52.Controls.Add(Me.Label500)
        Me.GroupBox52.Controls.Add(Me.Label487)
        Me.GroupBox52.Controls.Add(Me.Label499)
        Me.GroupBox52.Controls.Add(Me.Label486)
        Me.GroupBox52.Controls.Add(Me.Label498)
        Me.GroupBox52.Controls.Add(Me.Label485)
        Me.GroupBox52.Controls.Add(Me.Label496)
        Me.GroupBox52.Controls.Add(Me.Label484)
        Me.GroupBox52.Controls.Add(Me.Label494)
        Me.GroupBox52.Controls.Add(Me.Label493)
        Me.GroupBox52.Controls.Add(Me.PictureBox352)
        Me.GroupBox52.Controls.Add(Me.PictureBox353)
        Me.GroupBox52.Controls.Add(Me.PictureBox354)
        Me.GroupBox52.Controls.Add(Me.PictureBox355)
        Me.GroupBox52.Controls.Add(Me.PictureBox339)
        Me.GroupBox52.Controls.Add(Me.PictureBox338)
        Me.GroupBox52.Controls.Add(Me.PictureBox337)
        Me.GroupBox52.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox52.Location = New System.Drawing.Point(9, 9)
        Me.GroupBox52.Name = "GroupBox52"
        Me.GroupBox52.Size = New System.Drawing.Size(703, 442)
        Me.GroupBox52.TabIndex = 99
        Me.GroupBox52.TabStop = False
        Me.GroupBox52.Text = "توضیحات"
        '
        'TextBox36
        '
        Me.TextBox36.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox36.ForeColor = System.Drawing.Color.Blue
        Me.TextBox36.Location = New System.Drawing.Point(31, 113)
        Me.TextBox36.Multiline = True
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.ReadOnly = True
        Me.TextBox36.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox36.Size = New System.Drawing.Size(301, 58)
        Me.TextBox36.TabIndex = 96
        '
        'Label491
        '
        Me.Label491.AutoSize = True
        Me.Label491.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label491.Location = New System.Drawing.Point(498, 184)
        Me.Label491.Name = "Label491"
        Me.Label491.Size = New System.Drawing.Size(155, 16)
        Me.Label491.TabIndex = 81
        Me.Label491.Text = "مدرک شناسایی ارائه شده"
        '
        'TextBox37
        '
        Me.TextBox37.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox37.ForeColor = System.Drawing.Color.Blue
        Me.TextBox37.Location = New System.Drawing.Point(31, 216)
        Me.TextBox37.Multiline = True
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.ReadOnly = True
        Me.TextBox37.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox37.Size = New System.Drawing.Size(301, 89)
        Me.TextBox37.TabIndex = 97
        '
        'Label490
        '
        Me.Label490.AutoSize = True
        Me.Label490.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label490.Location = New System.Drawing.Point(562, 406)
        Me.Label490.Name = "Label490"
        Me.Label490.Size = New System.Drawing.Size(62, 16)
        Me.Label490.TabIndex = 85
        Me.Label490.Text = "مبلغ کرایه"
        '
        'Label489
        '
        Me.Label489.AutoSize = True
        Me.Label489.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label489.Location = New System.Drawing.Point(559, 79)
        Me.Label489.Name = "Label489"
        Me.Label489.Size = New System.Drawing.Size(74, 16)
        Me.Label489.TabIndex = 79
        Me.Label489.Text = "شماره تلفن"
        '
        'Label501
        '
        Me.Label501.AutoSize = True
        Me.Label501.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label501.Location = New System.Drawing.Point(122, 411)
        Me.Label501.Name = "Label501"
        Me.Label501.Size = New System.Drawing.Size(16, 19)
        Me.Label501.TabIndex = 95
        Me.Label501.Text = "-"
        '
        'Label488
        '
        Me.Label488.AutoSize = True
        Me.Label488.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label488.Location = New System.Drawing.Point(503, 328)
        Me.Label488.Name = "Label488"
        Me.Label488.Size = New System.Drawing.Size(120, 16)
        Me.Label488.TabIndex = 83
        Me.Label488.Text = "تاریخ و ساعت تحویل"
        '
        'Label500
        '
        Me.Label500.AutoSize = True
        Me.Label500.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label500.ForeColor = System.Drawing.Color.Blue
        Me.Label500.Location = New System.Drawing.Point(251, 411)
        Me.Label500.Name = "Label500"
        Me.Label500.Size = New System.Drawing.Size(14, 16)
        Me.Label500.TabIndex = 94
        Me.Label500.Text = "-"
        '
        'Label487
        '
        Me.Label487.AutoSize = True
        Me.Label487.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label487.Location = New System.Drawing.Point(376, 249)
        Me.Label487.Name = "Label487"
        Me.Label487.Size = New System.Drawing.Size(277, 16)
        Me.Label487.TabIndex = 82
        Me.Label487.Text = "شرح کنسول و یا  تجهیزات تحویل شده به مشتری"
        '
        'Label499
        '
        Me.Label499.AutoSize = True
        Me.Label499.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label499.ForeColor = System.Drawing.Color.Blue
        Me.Label499.Location = New System.Drawing.Point(251, 364)
        Me.Label499.Name = "Label499"
        Me.Label499.Size = New System.Drawing.Size(13, 16)
        Me.Label499.TabIndex = 93
        Me.Label499.Text = "-"
        '
        'Label486
        '
        Me.Label486.AutoSize = True
        Me.Label486.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label486.Location = New System.Drawing.Point(559, 38)
        Me.Label486.Name = "Label486"
        Me.Label486.Size = New System.Drawing.Size(70, 16)
        Me.Label486.TabIndex = 78
        Me.Label486.Text = "نام مشتری"
        '
        'Label498
        '
        Me.Label498.AutoSize = True
        Me.Label498.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label498.ForeColor = System.Drawing.Color.Blue
        Me.Label498.Location = New System.Drawing.Point(251, 326)
        Me.Label498.Name = "Label498"
        Me.Label498.Size = New System.Drawing.Size(13, 16)
        Me.Label498.TabIndex = 92
        Me.Label498.Text = "-"
        '
        'Label485
        '
        Me.Label485.AutoSize = True
        Me.Label485.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label485.Location = New System.Drawing.Point(496, 366)
        Me.Label485.Name = "Label485"
        Me.Label485.Size = New System.Drawing.Size(129, 16)
        Me.Label485.TabIndex = 84
        Me.Label485.Text = "تاریخ و ساعت برگشت"
        '
        'Label496
        '
        Me.Label496.AutoSize = True
        Me.Label496.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label496.ForeColor = System.Drawing.Color.Blue
        Me.Label496.Location = New System.Drawing.Point(251, 182)
        Me.Label496.Name = "Label496"
        Me.Label496.Size = New System.Drawing.Size(13, 16)
        Me.Label496.TabIndex = 90
        Me.Label496.Text = "-"
        '
        'Label484
        '
        Me.Label484.AutoSize = True
        Me.Label484.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label484.Location = New System.Drawing.Point(584, 129)
        Me.Label484.Name = "Label484"
        Me.Label484.Size = New System.Drawing.Size(38, 16)
        Me.Label484.TabIndex = 80
        Me.Label484.Text = "آدرس"
        '
        'Label494
        '
        Me.Label494.AutoSize = True
        Me.Label494.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label494.ForeColor = System.Drawing.Color.Blue
        Me.Label494.Location = New System.Drawing.Point(251, 77)
        Me.Label494.Name = "Label494"
        Me.Label494.Size = New System.Drawing.Size(13, 16)
        Me.Label494.TabIndex = 88
        Me.Label494.Text = "-"
        '
        'Label493
        '
        Me.Label493.AutoSize = True
        Me.Label493.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label493.ForeColor = System.Drawing.Color.Blue
        Me.Label493.Location = New System.Drawing.Point(251, 36)
        Me.Label493.Name = "Label493"
        Me.Label493.Size = New System.Drawing.Size(14, 16)
        Me.Label493.TabIndex = 87
        Me.Label493.Text = "-"
        '
        'PictureBox352
        '
        Me.PictureBox352.Image = My.Resources.Resources.unnamed
        Me.PictureBox352.Location = New System.Drawing.Point(664, 70)
        Me.PictureBox352.Name = "PictureBox352"
        Me.PictureBox352.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox352.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox352.TabIndex = 112
        Me.PictureBox352.TabStop = False
        '
        'PictureBox353
        '
        Me.PictureBox353.Image = My.Resources.Resources._001_20
        Me.PictureBox353.Location = New System.Drawing.Point(664, 120)
        Me.PictureBox353.Name = "PictureBox353"
        Me.PictureBox353.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox353.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox353.TabIndex = 111
        Me.PictureBox353.TabStop = False
        '
        'PictureBox354
        '
        Me.PictureBox354.Image = My.Resources.Resources._1828451
        Me.PictureBox354.Location = New System.Drawing.Point(664, 175)
        Me.PictureBox354.Name = "PictureBox354"
        Me.PictureBox354.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox354.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox354.TabIndex = 110
        Me.PictureBox354.TabStop = False
        '
        'PictureBox355
        '
        Me.PictureBox355.Image = My.Resources.Resources.joystick
        Me.PictureBox355.Location = New System.Drawing.Point(664, 247)
        Me.PictureBox355.Name = "PictureBox355"
        Me.PictureBox355.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox355.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox355.TabIndex = 109
        Me.PictureBox355.TabStop = False
        '
        'PictureBox339
        '
        Me.PictureBox339.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox339.Image = CType(resources.GetObject("PictureBox339.Image"), System.Drawing.Image)
        Me.PictureBox339.Location = New System.Drawing.Point(668, 344)
        Me.PictureBox339.Name = "PictureBox339"
        Me.PictureBox339.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox339.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox339.TabIndex = 100
        Me.PictureBox339.TabStop = False
        '
        'PictureBox338
        '
        Me.PictureBox338.Image = My.Resources.Resources.US_dollar
        Me.PictureBox338.Location = New System.Drawing.Point(661, 397)
        Me.PictureBox338.Name = "PictureBox338"
        Me.PictureBox338.Size = New System.Drawing.Size(28, 32)
        Me.PictureBox338.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox338.TabIndex = 99
        Me.PictureBox338.TabStop = False
        '
        'PictureBox337
        '
        Me.PictureBox337.Image = CType(resources.GetObject("PictureBox337.Image"), System.Drawing.Image)
        Me.PictureBox337.Location = New System.Drawing.Point(665, 30)
        Me.PictureBox337.Name = "PictureBox337"
        Me.PictureBox337.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox337.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox337.TabIndex = 98
        Me.PictureBox337.TabStop = False
        '
        'Label492
        '
        Me.Label492.AutoSize = True
        Me.Label492.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label492.Location = New System.Drawing.Point(878, 29)
        Me.Label492.Name = "Label492"
        Me.Label492.Size = New System.Drawing.Size(130, 18)
        Me.Label492.TabIndex = 86
        Me.Label492.Text = "فهرست مشتریان"
        '
        'ListBox13
        '
        Me.ListBox13.FormattingEnabled = True
        Me.ListBox13.ItemHeight = 16
        Me.ListBox13.Location = New System.Drawing.Point(794, 57)
        Me.ListBox13.Name = "ListBox13"
        Me.ListBox13.Size = New System.Drawing.Size(297, 372)
        Me.ListBox13.TabIndex = 0
        '
        'PictureBox340
        '
        Me.PictureBox340.Image = CType(resources.GetObject("PictureBox340.Image"), System.Drawing.Image)
        Me.PictureBox340.Location = New System.Drawing.Point(1067, 29)
        Me.PictureBox340.Name = "PictureBox340"
        Me.PictureBox340.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox340.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox340.TabIndex = 100
        Me.PictureBox340.TabStop = False
        '
        'Button54
        '
        Me.Button54.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button54.ForeColor = System.Drawing.Color.Red
        Me.Button54.Image = My.Resources.Resources._Erase
        Me.Button54.Location = New System.Drawing.Point(742, 375)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(49, 55)
        Me.Button54.TabIndex = 98
        Me.Button54.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(99, 344)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(34, 16)
        Me.Label17.TabIndex = 15
        Me.Label17.Text = "امروز"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(27, 344)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(34, 16)
        Me.Label15.TabIndex = 10
        Me.Label15.Text = "دیروز"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(132, 194)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(55, 16)
        Me.Label19.TabIndex = 14
        Me.Label19.Text = "بستانکاری"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(155, 35)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(32, 16)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "نقدی "
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "sss.jpg")
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'Label374
        '
        Me.Label374.AutoSize = True
        Me.Label374.BackColor = System.Drawing.Color.White
        Me.Label374.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label374.ForeColor = System.Drawing.Color.Gray
        Me.Label374.Location = New System.Drawing.Point(383, 652)
        Me.Label374.Name = "Label374"
        Me.Label374.Size = New System.Drawing.Size(100, 19)
        Me.Label374.TabIndex = 2
        Me.Label374.Text = "مشتریان ثبت شده"
        Me.Label374.Visible = False
        '
        'Label375
        '
        Me.Label375.AutoSize = True
        Me.Label375.BackColor = System.Drawing.Color.White
        Me.Label375.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label375.ForeColor = System.Drawing.Color.Gray
        Me.Label375.Location = New System.Drawing.Point(625, 685)
        Me.Label375.Name = "Label375"
        Me.Label375.Size = New System.Drawing.Size(108, 19)
        Me.Label375.TabIndex = 3
        Me.Label375.Text = "دریافت نقدی امروز"
        Me.Label375.Visible = False
        '
        'Label376
        '
        Me.Label376.AutoSize = True
        Me.Label376.BackColor = System.Drawing.Color.White
        Me.Label376.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label376.ForeColor = System.Drawing.Color.Gray
        Me.Label376.Location = New System.Drawing.Point(382, 686)
        Me.Label376.Name = "Label376"
        Me.Label376.Size = New System.Drawing.Size(101, 19)
        Me.Label376.TabIndex = 4
        Me.Label376.Text = "بستانکاری امروز"
        Me.Label376.Visible = False
        '
        'Label395
        '
        Me.Label395.AutoSize = True
        Me.Label395.BackColor = System.Drawing.Color.White
        Me.Label395.Font = New System.Drawing.Font("Arial", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label395.ForeColor = System.Drawing.Color.Gray
        Me.Label395.Location = New System.Drawing.Point(519, 651)
        Me.Label395.Name = "Label395"
        Me.Label395.Size = New System.Drawing.Size(14, 19)
        Me.Label395.TabIndex = 5
        Me.Label395.Text = "-"
        '
        'Timer2
        '
        Me.Timer2.Interval = 2000
        '
        'Label396
        '
        Me.Label396.AutoSize = True
        Me.Label396.BackColor = System.Drawing.Color.White
        Me.Label396.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label396.ForeColor = System.Drawing.Color.Blue
        Me.Label396.Location = New System.Drawing.Point(288, 653)
        Me.Label396.Name = "Label396"
        Me.Label396.Size = New System.Drawing.Size(17, 18)
        Me.Label396.TabIndex = 6
        Me.Label396.Text = "0"
        Me.Label396.Visible = False
        '
        'Label397
        '
        Me.Label397.AutoSize = True
        Me.Label397.BackColor = System.Drawing.Color.White
        Me.Label397.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label397.ForeColor = System.Drawing.Color.Green
        Me.Label397.Location = New System.Drawing.Point(520, 686)
        Me.Label397.Name = "Label397"
        Me.Label397.Size = New System.Drawing.Size(17, 18)
        Me.Label397.TabIndex = 7
        Me.Label397.Text = "0"
        Me.Label397.Visible = False
        '
        'Label398
        '
        Me.Label398.AutoSize = True
        Me.Label398.BackColor = System.Drawing.Color.White
        Me.Label398.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label398.ForeColor = System.Drawing.Color.Red
        Me.Label398.Location = New System.Drawing.Point(288, 687)
        Me.Label398.Name = "Label398"
        Me.Label398.Size = New System.Drawing.Size(17, 18)
        Me.Label398.TabIndex = 8
        Me.Label398.Text = "0"
        Me.Label398.Visible = False
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "cb files|*.cb"
        Me.SaveFileDialog1.InitialDirectory = "C:\"
        Me.SaveFileDialog1.Title = "Save backup file"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "cb files|*.cb"
        Me.OpenFileDialog1.InitialDirectory = "c:\"
        Me.OpenFileDialog1.Title = "Open backup file"
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "Game Club v.7.9"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RefreshToolStripMenuItem, Me.OpenToolStripMenuItem, Me.LockToolStripMenuItem, Me.وبسایتToolStripMenuItem1, Me.AboutToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(183, 136)
        '
        'RefreshToolStripMenuItem
        '
        Me.RefreshToolStripMenuItem.Name = "RefreshToolStripMenuItem"
        Me.RefreshToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.RefreshToolStripMenuItem.Text = "Refresh !"
        Me.RefreshToolStripMenuItem.Visible = False
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.OpenToolStripMenuItem.Text = "Open"
        '
        'LockToolStripMenuItem
        '
        Me.LockToolStripMenuItem.Image = CType(resources.GetObject("LockToolStripMenuItem.Image"), System.Drawing.Image)
        Me.LockToolStripMenuItem.Name = "LockToolStripMenuItem"
        Me.LockToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.LockToolStripMenuItem.Text = "Password Lock"
        '
        'وبسایتToolStripMenuItem1
        '
        Me.وبسایتToolStripMenuItem1.Image = CType(resources.GetObject("وبسایتToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.وبسایتToolStripMenuItem1.Name = "وبسایتToolStripMenuItem1"
        Me.وبسایتToolStripMenuItem1.Size = New System.Drawing.Size(182, 22)
        Me.وبسایتToolStripMenuItem1.Text = "وب سایت - پشتیبانی"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Image = CType(resources.GetObject("ExitToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'Timer3
        '
        Me.Timer3.Interval = 1000
        '
        'Label408
        '
        Me.Label408.AutoSize = True
        Me.Label408.BackColor = System.Drawing.Color.White
        Me.Label408.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label408.ForeColor = System.Drawing.Color.Gray
        Me.Label408.Location = New System.Drawing.Point(1065, 6)
        Me.Label408.Name = "Label408"
        Me.Label408.Size = New System.Drawing.Size(55, 13)
        Me.Label408.TabIndex = 14
        Me.Label408.Text = "پنهان کردن"
        '
        'Label409
        '
        Me.Label409.AutoSize = True
        Me.Label409.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label409.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label409.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label409.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label409.ForeColor = System.Drawing.Color.White
        Me.Label409.Location = New System.Drawing.Point(919, 685)
        Me.Label409.Name = "Label409"
        Me.Label409.Size = New System.Drawing.Size(192, 19)
        Me.Label409.TabIndex = 15
        Me.Label409.Text = "Programmer : A.Developer"
        '
        'OpenFileDialog2
        '
        Me.OpenFileDialog2.Filter = "JPG|*.jpg|BMP|*.bmp|jpg|*.JPG"
        Me.OpenFileDialog2.Title = "عکس کاربر را انتخاب نمایید"
        '
        'OpenFileDialog3
        '
        Me.OpenFileDialog3.Filter = "JPG|*.jpg|BMP|*.bmp|jpg|*.JPG"
        Me.OpenFileDialog3.Title = "عکس کاربر را انتخاب نمایید"
        '
        'FolderBrowserDialog1
        '
        Me.FolderBrowserDialog1.Description = "مسیری را که میخواهید پشتیبان در آنجا ذخیره شود را انتخاب نمایید"
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'Label419
        '
        Me.Label419.AutoSize = True
        Me.Label419.BackColor = System.Drawing.Color.White
        Me.Label419.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label419.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label419.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label419.ForeColor = System.Drawing.Color.Red
        Me.Label419.Location = New System.Drawing.Point(936, 4)
        Me.Label419.Name = "Label419"
        Me.Label419.Size = New System.Drawing.Size(93, 18)
        Me.Label419.TabIndex = 17
        Me.Label419.Text = "صف مشتریان"
        '
        'Label420
        '
        Me.Label420.AutoSize = True
        Me.Label420.BackColor = System.Drawing.Color.Transparent
        Me.Label420.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label420.ForeColor = System.Drawing.Color.Green
        Me.Label420.Location = New System.Drawing.Point(60, 34)
        Me.Label420.Name = "Label420"
        Me.Label420.Size = New System.Drawing.Size(225, 16)
        Me.Label420.TabIndex = 19
        Me.Label420.Text = "تعداد کنسول های در حال سرویس دهی"
        '
        'Label421
        '
        Me.Label421.AutoSize = True
        Me.Label421.BackColor = System.Drawing.Color.Transparent
        Me.Label421.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label421.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label421.Location = New System.Drawing.Point(31, 32)
        Me.Label421.Name = "Label421"
        Me.Label421.Size = New System.Drawing.Size(21, 22)
        Me.Label421.TabIndex = 20
        Me.Label421.Text = "0"
        '
        'Label422
        '
        Me.Label422.AutoSize = True
        Me.Label422.BackColor = System.Drawing.Color.White
        Me.Label422.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label422.ForeColor = System.Drawing.Color.Red
        Me.Label422.Location = New System.Drawing.Point(79, 578)
        Me.Label422.Name = "Label422"
        Me.Label422.Size = New System.Drawing.Size(80, 19)
        Me.Label422.TabIndex = 21
        Me.Label422.Text = "نسخه نمایشی"
        Me.Label422.Visible = False
        '
        'ColorDialog1
        '
        Me.ColorDialog1.AnyColor = True
        '
        'Timer4
        '
        Me.Timer4.Enabled = True
        Me.Timer4.Interval = 3600000
        '
        'Timer5
        '
        Me.Timer5.Enabled = True
        Me.Timer5.Interval = 5000
        '
        'TextBox38
        '
        Me.TextBox38.Location = New System.Drawing.Point(1013, 590)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(100, 20)
        Me.TextBox38.TabIndex = 62
        Me.TextBox38.Text = """rtl"""
        Me.TextBox38.Visible = False
        '
        'Label535
        '
        Me.Label535.AutoSize = True
        Me.Label535.BackColor = System.Drawing.Color.White
        Me.Label535.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label535.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label535.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label535.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Label535.Location = New System.Drawing.Point(866, 6)
        Me.Label535.Name = "Label535"
        Me.Label535.Size = New System.Drawing.Size(38, 15)
        Me.Label535.TabIndex = 64
        Me.Label535.Text = "راهنما"
        '
        'Label572
        '
        Me.Label572.AutoSize = True
        Me.Label572.BackColor = System.Drawing.Color.White
        Me.Label572.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label572.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label572.Location = New System.Drawing.Point(474, 2)
        Me.Label572.Name = "Label572"
        Me.Label572.Size = New System.Drawing.Size(191, 19)
        Me.Label572.TabIndex = 65
        Me.Label572.Text = " نسخه نمایشی - Demo"
        Me.Label572.Visible = False
        '
        'PictureBox357
        '
        Me.PictureBox357.BackColor = System.Drawing.Color.White
        Me.PictureBox357.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox357.Image = My.Resources.Resources.help2
        Me.PictureBox357.Location = New System.Drawing.Point(904, 0)
        Me.PictureBox357.Name = "PictureBox357"
        Me.PictureBox357.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox357.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox357.TabIndex = 63
        Me.PictureBox357.TabStop = False
        '
        'PictureBox290
        '
        Me.PictureBox290.BackColor = System.Drawing.Color.MidnightBlue
        Me.PictureBox290.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox290.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox290.Image = My.Resources.Resources._001_40
        Me.PictureBox290.Location = New System.Drawing.Point(1110, 680)
        Me.PictureBox290.Name = "PictureBox290"
        Me.PictureBox290.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox290.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox290.TabIndex = 59
        Me.PictureBox290.TabStop = False
        '
        'PictureBox295
        '
        Me.PictureBox295.BackColor = System.Drawing.Color.MidnightBlue
        Me.PictureBox295.BackgroundImage = My.Resources.Resources.wall_down2
        Me.PictureBox295.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PictureBox295.Image = My.Resources.Resources.logosmall
        Me.PictureBox295.Location = New System.Drawing.Point(1005, 582)
        Me.PictureBox295.Name = "PictureBox295"
        Me.PictureBox295.Size = New System.Drawing.Size(93, 97)
        Me.PictureBox295.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox295.TabIndex = 60
        Me.PictureBox295.TabStop = False
        '
        'PictureBox289
        '
        Me.PictureBox289.BackColor = System.Drawing.Color.MidnightBlue
        Me.PictureBox289.Location = New System.Drawing.Point(1005, 570)
        Me.PictureBox289.Name = "PictureBox289"
        Me.PictureBox289.Size = New System.Drawing.Size(143, 142)
        Me.PictureBox289.TabIndex = 42
        Me.PictureBox289.TabStop = False
        '
        'PictureBox148
        '
        Me.PictureBox148.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox148.BackgroundImage = My.Resources.Resources.wall_down2
        Me.PictureBox148.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox148.Image = My.Resources.Resources.demo3
        Me.PictureBox148.Location = New System.Drawing.Point(54, 570)
        Me.PictureBox148.Name = "PictureBox148"
        Me.PictureBox148.Size = New System.Drawing.Size(146, 142)
        Me.PictureBox148.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox148.TabIndex = 40
        Me.PictureBox148.TabStop = False
        '
        'PictureBox335
        '
        Me.PictureBox335.BackColor = System.Drawing.Color.Black
        Me.PictureBox335.BackgroundImage = My.Resources.Resources.wall_down2
        Me.PictureBox335.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox335.Image = My.Resources.Resources.number_7_png_4
        Me.PictureBox335.Location = New System.Drawing.Point(476, 603)
        Me.PictureBox335.Name = "PictureBox335"
        Me.PictureBox335.Size = New System.Drawing.Size(59, 73)
        Me.PictureBox335.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox335.TabIndex = 61
        Me.PictureBox335.TabStop = False
        '
        'PictureBox246
        '
        Me.PictureBox246.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox246.Image = CType(resources.GetObject("PictureBox246.Image"), System.Drawing.Image)
        Me.PictureBox246.Location = New System.Drawing.Point(5, 30)
        Me.PictureBox246.Name = "PictureBox246"
        Me.PictureBox246.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox246.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox246.TabIndex = 18
        Me.PictureBox246.TabStop = False
        '
        'PictureBox283
        '
        Me.PictureBox283.BackColor = System.Drawing.Color.MidnightBlue
        Me.PictureBox283.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox283.Image = CType(resources.GetObject("PictureBox283.Image"), System.Drawing.Image)
        Me.PictureBox283.Location = New System.Drawing.Point(788, 595)
        Me.PictureBox283.Name = "PictureBox283"
        Me.PictureBox283.Size = New System.Drawing.Size(92, 97)
        Me.PictureBox283.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox283.TabIndex = 38
        Me.PictureBox283.TabStop = False
        '
        'PictureBox208
        '
        Me.PictureBox208.BackColor = System.Drawing.Color.White
        Me.PictureBox208.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox208.Image = My.Resources.Resources.queue
        Me.PictureBox208.Location = New System.Drawing.Point(1029, -1)
        Me.PictureBox208.Name = "PictureBox208"
        Me.PictureBox208.Size = New System.Drawing.Size(27, 25)
        Me.PictureBox208.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox208.TabIndex = 16
        Me.PictureBox208.TabStop = False
        '
        'PictureBox37
        '
        Me.PictureBox37.BackColor = System.Drawing.Color.White
        Me.PictureBox37.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox37.Image = CType(resources.GetObject("PictureBox37.Image"), System.Drawing.Image)
        Me.PictureBox37.Location = New System.Drawing.Point(1120, 2)
        Me.PictureBox37.Name = "PictureBox37"
        Me.PictureBox37.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox37.TabIndex = 9
        Me.PictureBox37.TabStop = False
        '
        'PictureBox156
        '
        Me.PictureBox156.BackColor = System.Drawing.Color.White
        Me.PictureBox156.Image = CType(resources.GetObject("PictureBox156.Image"), System.Drawing.Image)
        Me.PictureBox156.Location = New System.Drawing.Point(483, 681)
        Me.PictureBox156.Name = "PictureBox156"
        Me.PictureBox156.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox156.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox156.TabIndex = 12
        Me.PictureBox156.TabStop = False
        Me.PictureBox156.Visible = False
        '
        'PictureBox155
        '
        Me.PictureBox155.BackColor = System.Drawing.Color.White
        Me.PictureBox155.Image = CType(resources.GetObject("PictureBox155.Image"), System.Drawing.Image)
        Me.PictureBox155.Location = New System.Drawing.Point(734, 681)
        Me.PictureBox155.Name = "PictureBox155"
        Me.PictureBox155.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox155.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox155.TabIndex = 11
        Me.PictureBox155.TabStop = False
        Me.PictureBox155.Visible = False
        '
        'PictureBox154
        '
        Me.PictureBox154.BackColor = System.Drawing.Color.White
        Me.PictureBox154.Image = CType(resources.GetObject("PictureBox154.Image"), System.Drawing.Image)
        Me.PictureBox154.Location = New System.Drawing.Point(483, 651)
        Me.PictureBox154.Name = "PictureBox154"
        Me.PictureBox154.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox154.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox154.TabIndex = 10
        Me.PictureBox154.TabStop = False
        Me.PictureBox154.Visible = False
        '
        'PictureBox160
        '
        Me.PictureBox160.Image = My.Resources.Resources.wall_down2
        Me.PictureBox160.Location = New System.Drawing.Point(90, 569)
        Me.PictureBox160.Name = "PictureBox160"
        Me.PictureBox160.Size = New System.Drawing.Size(1005, 143)
        Me.PictureBox160.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox160.TabIndex = 13
        Me.PictureBox160.TabStop = False
        '
        'PictureBox285
        '
        Me.PictureBox285.BackColor = System.Drawing.Color.MidnightBlue
        Me.PictureBox285.Location = New System.Drawing.Point(0, 569)
        Me.PictureBox285.Name = "PictureBox285"
        Me.PictureBox285.Size = New System.Drawing.Size(143, 143)
        Me.PictureBox285.TabIndex = 41
        Me.PictureBox285.TabStop = False
        '
        'MenuToolStripMenuItem
        '
        Me.MenuToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.پشتیبانگیریToolStripMenuItem, Me.بازیابیاطلاعاتToolStripMenuItem, Me.پشتیبانگیریازToolStripMenuItem, Me.بازیابیاطلاعاتتصاویرToolStripMenuItem, Me.تنظیماتToolStripMenuItem, Me.وضعیتفعالسازیبرنامهToolStripMenuItem, Me.وبسایتToolStripMenuItem, Me.ToolStripMenuItem1, Me.دربارهToolStripMenuItem, Me.خروجToolStripMenuItem})
        Me.MenuToolStripMenuItem.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuToolStripMenuItem.Image = CType(resources.GetObject("MenuToolStripMenuItem.Image"), System.Drawing.Image)
        Me.MenuToolStripMenuItem.Name = "MenuToolStripMenuItem"
        Me.MenuToolStripMenuItem.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MenuToolStripMenuItem.Size = New System.Drawing.Size(73, 22)
        Me.MenuToolStripMenuItem.Text = "فهرست"
        '
        'پشتیبانگیریToolStripMenuItem
        '
        Me.پشتیبانگیریToolStripMenuItem.Image = CType(resources.GetObject("پشتیبانگیریToolStripMenuItem.Image"), System.Drawing.Image)
        Me.پشتیبانگیریToolStripMenuItem.Name = "پشتیبانگیریToolStripMenuItem"
        Me.پشتیبانگیریToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.پشتیبانگیریToolStripMenuItem.Text = "پشتیبان گیری حساب ها"
        '
        'بازیابیاطلاعاتToolStripMenuItem
        '
        Me.بازیابیاطلاعاتToolStripMenuItem.Image = CType(resources.GetObject("بازیابیاطلاعاتToolStripMenuItem.Image"), System.Drawing.Image)
        Me.بازیابیاطلاعاتToolStripMenuItem.Name = "بازیابیاطلاعاتToolStripMenuItem"
        Me.بازیابیاطلاعاتToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.بازیابیاطلاعاتToolStripMenuItem.Text = "بازیابی اطلاعات حساب ها"
        '
        'پشتیبانگیریازToolStripMenuItem
        '
        Me.پشتیبانگیریازToolStripMenuItem.Image = CType(resources.GetObject("پشتیبانگیریازToolStripMenuItem.Image"), System.Drawing.Image)
        Me.پشتیبانگیریازToolStripMenuItem.Name = "پشتیبانگیریازToolStripMenuItem"
        Me.پشتیبانگیریازToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.پشتیبانگیریازToolStripMenuItem.Text = "پشتیبان گیری تصاویر "
        '
        'بازیابیاطلاعاتتصاویرToolStripMenuItem
        '
        Me.بازیابیاطلاعاتتصاویرToolStripMenuItem.Image = CType(resources.GetObject("بازیابیاطلاعاتتصاویرToolStripMenuItem.Image"), System.Drawing.Image)
        Me.بازیابیاطلاعاتتصاویرToolStripMenuItem.Name = "بازیابیاطلاعاتتصاویرToolStripMenuItem"
        Me.بازیابیاطلاعاتتصاویرToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.بازیابیاطلاعاتتصاویرToolStripMenuItem.Text = "بازیابی تصاویر"
        '
        'تنظیماتToolStripMenuItem
        '
        Me.تنظیماتToolStripMenuItem.Image = CType(resources.GetObject("تنظیماتToolStripMenuItem.Image"), System.Drawing.Image)
        Me.تنظیماتToolStripMenuItem.Name = "تنظیماتToolStripMenuItem"
        Me.تنظیماتToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.تنظیماتToolStripMenuItem.Text = "تنظیمات"
        '
        'وضعیتفعالسازیبرنامهToolStripMenuItem
        '
        Me.وضعیتفعالسازیبرنامهToolStripMenuItem.Image = CType(resources.GetObject("وضعیتفعالسازیبرنامهToolStripMenuItem.Image"), System.Drawing.Image)
        Me.وضعیتفعالسازیبرنامهToolStripMenuItem.Name = "وضعیتفعالسازیبرنامهToolStripMenuItem"
        Me.وضعیتفعالسازیبرنامهToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.وضعیتفعالسازیبرنامهToolStripMenuItem.Text = "وضعیت فعال سازی برنامه"
        '
        'وبسایتToolStripMenuItem
        '
        Me.وبسایتToolStripMenuItem.Image = CType(resources.GetObject("وبسایتToolStripMenuItem.Image"), System.Drawing.Image)
        Me.وبسایتToolStripMenuItem.Name = "وبسایتToolStripMenuItem"
        Me.وبسایتToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.وبسایتToolStripMenuItem.Text = "وب سایت - پشتیبانی"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(206, 22)
        Me.ToolStripMenuItem1.Text = "بروز رسانی"
        '
        'دربارهToolStripMenuItem
        '
        Me.دربارهToolStripMenuItem.Name = "دربارهToolStripMenuItem"
        Me.دربارهToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.دربارهToolStripMenuItem.Text = "درباره"
        '
        'خروجToolStripMenuItem
        '
        Me.خروجToolStripMenuItem.Image = CType(resources.GetObject("خروجToolStripMenuItem.Image"), System.Drawing.Image)
        Me.خروجToolStripMenuItem.Name = "خروجToolStripMenuItem"
        Me.خروجToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.خروجToolStripMenuItem.Text = "خروج"
        '
        'PictureBox159
        '
        Me.PictureBox159.Image = CType(resources.GetObject("PictureBox159.Image"), System.Drawing.Image)
        Me.PictureBox159.Location = New System.Drawing.Point(57, 148)
        Me.PictureBox159.Name = "PictureBox159"
        Me.PictureBox159.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox159.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox159.TabIndex = 16
        Me.PictureBox159.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1147, 714)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label572)
        Me.Controls.Add(Me.Label535)
        Me.Controls.Add(Me.PictureBox357)
        Me.Controls.Add(Me.TextBox38)
        Me.Controls.Add(Me.Label409)
        Me.Controls.Add(Me.PictureBox290)
        Me.Controls.Add(Me.PictureBox295)
        Me.Controls.Add(Me.PictureBox289)
        Me.Controls.Add(Me.Label421)
        Me.Controls.Add(Me.Label420)
        Me.Controls.Add(Me.PictureBox148)
        Me.Controls.Add(Me.PictureBox335)
        Me.Controls.Add(Me.Label422)
        Me.Controls.Add(Me.PictureBox246)
        Me.Controls.Add(Me.PictureBox283)
        Me.Controls.Add(Me.Label419)
        Me.Controls.Add(Me.PictureBox208)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Label408)
        Me.Controls.Add(Me.PictureBox37)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Label376)
        Me.Controls.Add(Me.PictureBox156)
        Me.Controls.Add(Me.Label374)
        Me.Controls.Add(Me.PictureBox155)
        Me.Controls.Add(Me.Label398)
        Me.Controls.Add(Me.Label397)
        Me.Controls.Add(Me.Label375)
        Me.Controls.Add(Me.PictureBox154)
        Me.Controls.Add(Me.PictureBox160)
        Me.Controls.Add(Me.Label395)
        Me.Controls.Add(Me.Label396)
        Me.Controls.Add(Me.PictureBox285)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(115, 100)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "---------  Game Club 7.9 --------"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        CType(Me.PictureBox307, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox258, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox215, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox175, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox176, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        CType(Me.PictureBox306, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox257, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox216, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox173, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox174, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.PictureBox305, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox256, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox217, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox171, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox172, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.PictureBox304, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox255, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox218, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.PictureBox303, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox254, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox219, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.PictureBox302, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox253, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox220, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.PictureBox301, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox252, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox214, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox169, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox170, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.PictureBox300, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox251, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox213, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox167, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox168, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.PictureBox299, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox250, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox212, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox166, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PictureBox298, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox249, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox211, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox297, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox248, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox210, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox296, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox247, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox209, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox165, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox358, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox56.ResumeLayout(False)
        Me.GroupBox56.PerformLayout()
        CType(Me.PictureBox291, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        CType(Me.PictureBox319, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox270, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox227, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox187, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox188, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox93, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox94, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        CType(Me.PictureBox318, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox269, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox228, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox185, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox186, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox96, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox97, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        CType(Me.PictureBox313, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox264, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox226, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox104, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox107, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox91, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        CType(Me.PictureBox312, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox263, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox225, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox98, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox101, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox87, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox88, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        CType(Me.PictureBox317, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox268, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox229, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox183, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox184, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox99, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox100, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        CType(Me.PictureBox311, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox262, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox224, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
