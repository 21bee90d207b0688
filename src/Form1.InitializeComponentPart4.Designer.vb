Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.PictureBox252.Image = CType(resources.GetObject("PictureBox252.Image"), System.Drawing.Image)
        Me.PictureBox252.Location = New System.Drawing.Point(6, 12)
        Me.PictureBox252.Name = "PictureBox252"
        Me.PictureBox252.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox252.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox252.TabIndex = 58
        Me.PictureBox252.TabStop = False
        Me.PictureBox214.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox214.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox214.Image = CType(resources.GetObject("PictureBox214.Image"), System.Drawing.Image)
        Me.PictureBox214.Location = New System.Drawing.Point(10, 173)
        Me.PictureBox214.Name = "PictureBox214"
        Me.PictureBox214.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox214.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox214.TabIndex = 57
        Me.PictureBox214.TabStop = False
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.Location = New System.Drawing.Point(120, 173)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox12.TabIndex = 56
        Me.CheckBox12.UseVisualStyleBackColor = True
        Me.CheckBox12.Visible = False
        Me.PictureBox55.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox55.Image = CType(resources.GetObject("PictureBox55.Image"), System.Drawing.Image)
        Me.PictureBox55.Location = New System.Drawing.Point(107, 71)
        Me.PictureBox55.Name = "PictureBox55"
        Me.PictureBox55.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox55.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox55.TabIndex = 46
        Me.PictureBox55.TabStop = False
        Me.PictureBox169.Image = CType(resources.GetObject("PictureBox169.Image"), System.Drawing.Image)
        Me.PictureBox169.Location = New System.Drawing.Point(90, 169)
        Me.PictureBox169.Name = "PictureBox169"
        Me.PictureBox169.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox169.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox169.TabIndex = 55
        Me.PictureBox169.TabStop = False
        Me.PictureBox169.Visible = False
        Me.PictureBox43.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox43.Image = CType(resources.GetObject("PictureBox43.Image"), System.Drawing.Image)
        Me.PictureBox43.Location = New System.Drawing.Point(142, 30)
        Me.PictureBox43.Name = "PictureBox43"
        Me.PictureBox43.Size = New System.Drawing.Size(18, 18)
        Me.PictureBox43.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox43.TabIndex = 42
        Me.PictureBox43.TabStop = False
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(14, 169)
        Me.Label89.Name = "Label89"
        Me.Label89.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label89.Size = New System.Drawing.Size(16, 16)
        Me.Label89.TabIndex = 54
        Me.Label89.Text = "0"
        Me.Label89.Visible = False
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.Location = New System.Drawing.Point(120, 151)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox13.TabIndex = 53
        Me.CheckBox13.UseVisualStyleBackColor = True
        Me.CheckBox13.Visible = False
        Me.Button6.ForeColor = System.Drawing.Color.Black
        Me.Button6.Location = New System.Drawing.Point(104, 188)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 39)
        Me.Button6.TabIndex = 12
        Me.Button6.Text = "شروع"
        Me.Button6.UseVisualStyleBackColor = True
        Me.PictureBox170.Image = CType(resources.GetObject("PictureBox170.Image"), System.Drawing.Image)
        Me.PictureBox170.Location = New System.Drawing.Point(90, 147)
        Me.PictureBox170.Name = "PictureBox170"
        Me.PictureBox170.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox170.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox170.TabIndex = 52
        Me.PictureBox170.TabStop = False
        Me.PictureBox170.Visible = False
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(14, 147)
        Me.Label91.Name = "Label91"
        Me.Label91.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label91.Size = New System.Drawing.Size(16, 16)
        Me.Label91.TabIndex = 51
        Me.Label91.Text = "0"
        Me.Label91.Visible = False
        Me.Label61.AutoSize = True
        Me.Label61.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label61.Location = New System.Drawing.Point(5, 117)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(16, 16)
        Me.Label61.TabIndex = 11
        Me.Label61.Text = "0"
        Me.Label61.Visible = False
        Me.Label62.AutoSize = True
        Me.Label62.BackColor = System.Drawing.Color.Transparent
        Me.Label62.ForeColor = System.Drawing.Color.Black
        Me.Label62.Location = New System.Drawing.Point(120, 117)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(52, 16)
        Me.Label62.TabIndex = 10
        Me.Label62.Text = "کنسول"
        Me.Label64.AutoSize = True
        Me.Label64.BackColor = System.Drawing.Color.Transparent
        Me.Label64.Location = New System.Drawing.Point(5, 94)
        Me.Label64.Name = "Label64"
        Me.Label64.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label64.Size = New System.Drawing.Size(66, 16)
        Me.Label64.TabIndex = 8
        Me.Label64.Text = "00:00:00"
        Me.Label66.AutoSize = True
        Me.Label66.BackColor = System.Drawing.Color.Transparent
        Me.Label66.Location = New System.Drawing.Point(139, 92)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(35, 16)
        Me.Label66.TabIndex = 6
        Me.Label66.Text = "مدت"
        Me.Label68.AutoSize = True
        Me.Label68.BackColor = System.Drawing.Color.Transparent
        Me.Label68.Location = New System.Drawing.Point(127, 67)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(45, 16)
        Me.Label68.TabIndex = 4
        Me.Label68.Text = "شروع"
        Me.Label70.AutoSize = True
        Me.Label70.BackColor = System.Drawing.Color.Transparent
        Me.Label70.Location = New System.Drawing.Point(5, 71)
        Me.Label70.Name = "Label70"
        Me.Label70.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label70.Size = New System.Drawing.Size(66, 16)
        Me.Label70.TabIndex = 2
        Me.Label70.Text = "00:00:00"
        Me.Label71.AutoSize = True
        Me.Label71.BackColor = System.Drawing.Color.Transparent
        Me.Label71.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label71.ForeColor = System.Drawing.Color.Green
        Me.Label71.Location = New System.Drawing.Point(14, 46)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(20, 16)
        Me.Label71.TabIndex = 1
        Me.Label71.Text = "نام"
        Me.Label72.AutoSize = True
        Me.Label72.BackColor = System.Drawing.Color.Transparent
        Me.Label72.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label72.ForeColor = System.Drawing.Color.Blue
        Me.Label72.Location = New System.Drawing.Point(14, 32)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(52, 16)
        Me.Label72.TabIndex = 0
        Me.Label72.Text = "کد مشتری"
        Me.PictureBox6.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(60, 122)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 16
        Me.PictureBox6.TabStop = False
        Me.GroupBox5.BackColor = System.Drawing.Color.DarkGray
        Me.GroupBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox5.Controls.Add(Me.Label540)
        Me.GroupBox5.Controls.Add(Me.PictureBox300)
        Me.GroupBox5.Controls.Add(Me.PictureBox251)
        Me.GroupBox5.Controls.Add(Me.PictureBox213)
        Me.GroupBox5.Controls.Add(Me.CheckBox10)
        Me.GroupBox5.Controls.Add(Me.PictureBox54)
        Me.GroupBox5.Controls.Add(Me.PictureBox167)
        Me.GroupBox5.Controls.Add(Me.PictureBox42)
        Me.GroupBox5.Controls.Add(Me.Label79)
        Me.GroupBox5.Controls.Add(Me.CheckBox11)
        Me.GroupBox5.Controls.Add(Me.Button5)
        Me.GroupBox5.Controls.Add(Me.PictureBox168)
        Me.GroupBox5.Controls.Add(Me.Label49)
        Me.GroupBox5.Controls.Add(Me.Label87)
        Me.GroupBox5.Controls.Add(Me.Label50)
        Me.GroupBox5.Controls.Add(Me.Label52)
        Me.GroupBox5.Controls.Add(Me.Label53)
        Me.GroupBox5.Controls.Add(Me.Label54)
        Me.GroupBox5.Controls.Add(Me.Label56)
        Me.GroupBox5.Controls.Add(Me.Label58)
        Me.GroupBox5.Controls.Add(Me.Label59)
        Me.GroupBox5.Controls.Add(Me.Label60)
        Me.GroupBox5.Controls.Add(Me.PictureBox5)
        Me.GroupBox5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.Color.Black
        Me.GroupBox5.Location = New System.Drawing.Point(195, 2)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(183, 232)
        Me.GroupBox5.TabIndex = 29
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "کنسول شماره 5  "
        Me.Label540.AutoSize = True
        Me.Label540.BackColor = System.Drawing.Color.Transparent
        Me.Label540.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label540.Location = New System.Drawing.Point(8, 119)
        Me.Label540.Name = "Label540"
        Me.Label540.Size = New System.Drawing.Size(14, 16)
        Me.Label540.TabIndex = 62
        Me.Label540.Text = "-"
        Me.PictureBox300.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox300.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox300.Image = My.Resources.Resources.GH__1_
        Me.PictureBox300.Location = New System.Drawing.Point(64, 199)
        Me.PictureBox300.Name = "PictureBox300"
        Me.PictureBox300.Size = New System.Drawing.Size(24, 26)
        Me.PictureBox300.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox300.TabIndex = 61
        Me.PictureBox300.TabStop = False
        Me.PictureBox251.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox251.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox251.Image = CType(resources.GetObject("PictureBox251.Image"), System.Drawing.Image)
        Me.PictureBox251.Location = New System.Drawing.Point(6, 12)
        Me.PictureBox251.Name = "PictureBox251"
        Me.PictureBox251.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox251.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox251.TabIndex = 58
        Me.PictureBox251.TabStop = False
        Me.PictureBox213.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox213.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox213.Image = CType(resources.GetObject("PictureBox213.Image"), System.Drawing.Image)
        Me.PictureBox213.Location = New System.Drawing.Point(10, 173)
        Me.PictureBox213.Name = "PictureBox213"
        Me.PictureBox213.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox213.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox213.TabIndex = 57
        Me.PictureBox213.TabStop = False
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Location = New System.Drawing.Point(118, 174)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox10.TabIndex = 56
        Me.CheckBox10.UseVisualStyleBackColor = True
        Me.CheckBox10.Visible = False
        Me.PictureBox54.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox54.Image = CType(resources.GetObject("PictureBox54.Image"), System.Drawing.Image)
        Me.PictureBox54.Location = New System.Drawing.Point(107, 71)
        Me.PictureBox54.Name = "PictureBox54"
        Me.PictureBox54.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox54.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox54.TabIndex = 46
        Me.PictureBox54.TabStop = False
        Me.PictureBox167.Image = CType(resources.GetObject("PictureBox167.Image"), System.Drawing.Image)
        Me.PictureBox167.Location = New System.Drawing.Point(88, 170)
        Me.PictureBox167.Name = "PictureBox167"
        Me.PictureBox167.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox167.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox167.TabIndex = 55
        Me.PictureBox167.TabStop = False
        Me.PictureBox167.Visible = False
        Me.PictureBox42.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox42.Image = CType(resources.GetObject("PictureBox42.Image"), System.Drawing.Image)
        Me.PictureBox42.Location = New System.Drawing.Point(142, 30)
        Me.PictureBox42.Name = "PictureBox42"
        Me.PictureBox42.Size = New System.Drawing.Size(18, 18)
        Me.PictureBox42.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox42.TabIndex = 41
        Me.PictureBox42.TabStop = False
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(12, 170)
        Me.Label79.Name = "Label79"
        Me.Label79.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label79.Size = New System.Drawing.Size(16, 16)
        Me.Label79.TabIndex = 54
        Me.Label79.Text = "0"
        Me.Label79.Visible = False
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.Location = New System.Drawing.Point(118, 152)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox11.TabIndex = 53
        Me.CheckBox11.UseVisualStyleBackColor = True
        Me.CheckBox11.Visible = False
        Me.Button5.ForeColor = System.Drawing.Color.Black
        Me.Button5.Location = New System.Drawing.Point(104, 188)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 39)
        Me.Button5.TabIndex = 12
        Me.Button5.Text = "شروع"
        Me.Button5.UseVisualStyleBackColor = True
        Me.PictureBox168.Image = CType(resources.GetObject("PictureBox168.Image"), System.Drawing.Image)
        Me.PictureBox168.Location = New System.Drawing.Point(88, 148)
        Me.PictureBox168.Name = "PictureBox168"
        Me.PictureBox168.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox168.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox168.TabIndex = 52
        Me.PictureBox168.TabStop = False
        Me.PictureBox168.Visible = False
        Me.Label49.AutoSize = True
        Me.Label49.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label49.Location = New System.Drawing.Point(5, 117)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(16, 16)
        Me.Label49.TabIndex = 11
        Me.Label49.Text = "0"
        Me.Label49.Visible = False
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(12, 148)
        Me.Label87.Name = "Label87"
        Me.Label87.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label87.Size = New System.Drawing.Size(16, 16)
        Me.Label87.TabIndex = 51
        Me.Label87.Text = "0"
        Me.Label87.Visible = False
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.ForeColor = System.Drawing.Color.Black
        Me.Label50.Location = New System.Drawing.Point(120, 117)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(52, 16)
        Me.Label50.TabIndex = 10
        Me.Label50.Text = "کنسول"
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Location = New System.Drawing.Point(5, 94)
        Me.Label52.Name = "Label52"
        Me.Label52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label52.Size = New System.Drawing.Size(66, 16)
        Me.Label52.TabIndex = 8
        Me.Label52.Text = "00:00:00"
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(494, 102)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(35, 16)
        Me.Label53.TabIndex = 7
        Me.Label53.Text = "مبلغ"
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Location = New System.Drawing.Point(139, 92)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(35, 16)
        Me.Label54.TabIndex = 6
        Me.Label54.Text = "مدت"
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Location = New System.Drawing.Point(127, 67)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(45, 16)
        Me.Label56.TabIndex = 4
        Me.Label56.Text = "شروع"
        Me.Label58.AutoSize = True
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.Location = New System.Drawing.Point(5, 71)
        Me.Label58.Name = "Label58"
        Me.Label58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label58.Size = New System.Drawing.Size(66, 16)
        Me.Label58.TabIndex = 2
        Me.Label58.Text = "00:00:00"
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label59.ForeColor = System.Drawing.Color.Green
        Me.Label59.Location = New System.Drawing.Point(14, 46)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(20, 16)
        Me.Label59.TabIndex = 1
        Me.Label59.Text = "نام"
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label60.ForeColor = System.Drawing.Color.Blue
        Me.Label60.Location = New System.Drawing.Point(15, 32)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(52, 16)
        Me.Label60.TabIndex = 0
        Me.Label60.Text = "کد مشتری"
        Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(60, 122)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 15
        Me.PictureBox5.TabStop = False
        Me.GroupBox4.BackColor = System.Drawing.Color.DarkGray
        Me.GroupBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox4.Controls.Add(Me.Label539)
        Me.GroupBox4.Controls.Add(Me.PictureBox299)
        Me.GroupBox4.Controls.Add(Me.PictureBox250)
        Me.GroupBox4.Controls.Add(Me.PictureBox212)
        Me.GroupBox4.Controls.Add(Me.CheckBox8)
        Me.GroupBox4.Controls.Add(Me.PictureBox69)
        Me.GroupBox4.Controls.Add(Me.Label75)
        Me.GroupBox4.Controls.Add(Me.CheckBox9)
        Me.GroupBox4.Controls.Add(Me.PictureBox166)
        Me.GroupBox4.Controls.Add(Me.Label77)
        Me.GroupBox4.Controls.Add(Me.PictureBox53)
        Me.GroupBox4.Controls.Add(Me.PictureBox41)
        Me.GroupBox4.Controls.Add(Me.Button4)
        Me.GroupBox4.Controls.Add(Me.Label37)
        Me.GroupBox4.Controls.Add(Me.Label38)
        Me.GroupBox4.Controls.Add(Me.Label40)
        Me.GroupBox4.Controls.Add(Me.Label42)
        Me.GroupBox4.Controls.Add(Me.Label44)
        Me.GroupBox4.Controls.Add(Me.Label46)
        Me.GroupBox4.Controls.Add(Me.Label47)
        Me.GroupBox4.Controls.Add(Me.Label48)
        Me.GroupBox4.Controls.Add(Me.PictureBox4)
        Me.GroupBox4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.Black
        Me.GroupBox4.Location = New System.Drawing.Point(384, 2)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(183, 232)
        Me.GroupBox4.TabIndex = 28
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "کنسول شماره 4 "
        Me.Label539.AutoSize = True
        Me.Label539.BackColor = System.Drawing.Color.Transparent
        Me.Label539.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label539.Location = New System.Drawing.Point(8, 119)
        Me.Label539.Name = "Label539"
        Me.Label539.Size = New System.Drawing.Size(14, 16)
        Me.Label539.TabIndex = 61
        Me.Label539.Text = "-"
        Me.PictureBox299.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox299.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox299.Image = My.Resources.Resources.GH__1_
        Me.PictureBox299.Location = New System.Drawing.Point(64, 199)
        Me.PictureBox299.Name = "PictureBox299"
        Me.PictureBox299.Size = New System.Drawing.Size(24, 26)
        Me.PictureBox299.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox299.TabIndex = 60
        Me.PictureBox299.TabStop = False
        Me.PictureBox250.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox250.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox250.Image = CType(resources.GetObject("PictureBox250.Image"), System.Drawing.Image)
        Me.PictureBox250.Location = New System.Drawing.Point(6, 12)
        Me.PictureBox250.Name = "PictureBox250"
        Me.PictureBox250.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox250.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox250.TabIndex = 58
        Me.PictureBox250.TabStop = False
        Me.PictureBox212.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox212.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox212.Image = CType(resources.GetObject("PictureBox212.Image"), System.Drawing.Image)
        Me.PictureBox212.Location = New System.Drawing.Point(10, 173)
        Me.PictureBox212.Name = "PictureBox212"
        Me.PictureBox212.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox212.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox212.TabIndex = 57
        Me.PictureBox212.TabStop = False
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Location = New System.Drawing.Point(119, 171)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox8.TabIndex = 56
        Me.CheckBox8.UseVisualStyleBackColor = True
        Me.CheckBox8.Visible = False
        Me.PictureBox69.Image = CType(resources.GetObject("PictureBox69.Image"), System.Drawing.Image)
        Me.PictureBox69.Location = New System.Drawing.Point(89, 167)
        Me.PictureBox69.Name = "PictureBox69"
        Me.PictureBox69.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox69.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox69.TabIndex = 55
        Me.PictureBox69.TabStop = False
        Me.PictureBox69.Visible = False
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(13, 167)
        Me.Label75.Name = "Label75"
        Me.Label75.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label75.Size = New System.Drawing.Size(16, 16)
        Me.Label75.TabIndex = 54
        Me.Label75.Text = "0"
        Me.Label75.Visible = False
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Location = New System.Drawing.Point(119, 149)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox9.TabIndex = 53
        Me.CheckBox9.UseVisualStyleBackColor = True
        Me.CheckBox9.Visible = False
        Me.PictureBox166.Image = CType(resources.GetObject("PictureBox166.Image"), System.Drawing.Image)
        Me.PictureBox166.Location = New System.Drawing.Point(89, 145)
        Me.PictureBox166.Name = "PictureBox166"
        Me.PictureBox166.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox166.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox166.TabIndex = 52
        Me.PictureBox166.TabStop = False
        Me.PictureBox166.Visible = False
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(13, 145)
        Me.Label77.Name = "Label77"
        Me.Label77.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label77.Size = New System.Drawing.Size(16, 16)
        Me.Label77.TabIndex = 51
        Me.Label77.Text = "0"
        Me.Label77.Visible = False
        Me.PictureBox53.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox53.Image = CType(resources.GetObject("PictureBox53.Image"), System.Drawing.Image)
        Me.PictureBox53.Location = New System.Drawing.Point(107, 71)
        Me.PictureBox53.Name = "PictureBox53"
        Me.PictureBox53.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox53.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox53.TabIndex = 46
        Me.PictureBox53.TabStop = False
        Me.PictureBox41.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox41.Image = CType(resources.GetObject("PictureBox41.Image"), System.Drawing.Image)
        Me.PictureBox41.Location = New System.Drawing.Point(142, 30)
        Me.PictureBox41.Name = "PictureBox41"
        Me.PictureBox41.Size = New System.Drawing.Size(18, 18)
        Me.PictureBox41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox41.TabIndex = 40
        Me.PictureBox41.TabStop = False
        Me.Button4.ForeColor = System.Drawing.Color.Black
        Me.Button4.Location = New System.Drawing.Point(104, 188)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 39)
        Me.Button4.TabIndex = 12
        Me.Button4.Text = "شروع"
        Me.Button4.UseVisualStyleBackColor = True
        Me.Label37.AutoSize = True
        Me.Label37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label37.Location = New System.Drawing.Point(5, 117)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(16, 16)
        Me.Label37.TabIndex = 11
        Me.Label37.Text = "0"
        Me.Label37.Visible = False
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(120, 117)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(52, 16)
        Me.Label38.TabIndex = 10
        Me.Label38.Text = "کنسول"
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Location = New System.Drawing.Point(5, 94)
        Me.Label40.Name = "Label40"
        Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label40.Size = New System.Drawing.Size(66, 16)
        Me.Label40.TabIndex = 8
        Me.Label40.Text = "00:00:00"
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Location = New System.Drawing.Point(139, 92)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(35, 16)
        Me.Label42.TabIndex = 6
        Me.Label42.Text = "مدت"
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Location = New System.Drawing.Point(127, 67)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(45, 16)
        Me.Label44.TabIndex = 4
        Me.Label44.Text = "شروع"
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Location = New System.Drawing.Point(5, 71)
        Me.Label46.Name = "Label46"
        Me.Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label46.Size = New System.Drawing.Size(66, 16)
        Me.Label46.TabIndex = 2
        Me.Label46.Text = "00:00:00"
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label47.ForeColor = System.Drawing.Color.Green
        Me.Label47.Location = New System.Drawing.Point(14, 46)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(20, 16)
        Me.Label47.TabIndex = 1
        Me.Label47.Text = "نام"
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label48.ForeColor = System.Drawing.Color.Blue
        Me.Label48.Location = New System.Drawing.Point(16, 32)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(52, 16)
        Me.Label48.TabIndex = 0
        Me.Label48.Text = "کد مشتری"
        Me.PictureBox4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(60, 122)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 14
        Me.PictureBox4.TabStop = False
        Me.GroupBox3.BackColor = System.Drawing.Color.DarkGray
        Me.GroupBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox3.Controls.Add(Me.Label538)
        Me.GroupBox3.Controls.Add(Me.PictureBox298)
        Me.GroupBox3.Controls.Add(Me.PictureBox249)
        Me.GroupBox3.Controls.Add(Me.PictureBox211)
        Me.GroupBox3.Controls.Add(Me.CheckBox6)
        Me.GroupBox3.Controls.Add(Me.PictureBox52)
        Me.GroupBox3.Controls.Add(Me.PictureBox67)
        Me.GroupBox3.Controls.Add(Me.PictureBox40)
        Me.GroupBox3.Controls.Add(Me.Label63)
        Me.GroupBox3.Controls.Add(Me.CheckBox7)
        Me.GroupBox3.Controls.Add(Me.Button3)
        Me.GroupBox3.Controls.Add(Me.PictureBox68)
        Me.GroupBox3.Controls.Add(Me.Label65)
        Me.GroupBox3.Controls.Add(Me.Label25)
        Me.GroupBox3.Controls.Add(Me.Label26)
        Me.GroupBox3.Controls.Add(Me.Label28)
        Me.GroupBox3.Controls.Add(Me.Label30)
        Me.GroupBox3.Controls.Add(Me.Label32)
        Me.GroupBox3.Controls.Add(Me.Label34)
        Me.GroupBox3.Controls.Add(Me.Label35)
        Me.GroupBox3.Controls.Add(Me.Label36)
        Me.GroupBox3.Controls.Add(Me.PictureBox3)
        Me.GroupBox3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Black
        Me.GroupBox3.Location = New System.Drawing.Point(572, 2)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(183, 232)
        Me.GroupBox3.TabIndex = 27
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "کنسول شماره 3"
        Me.Label538.AutoSize = True
        Me.Label538.BackColor = System.Drawing.Color.Transparent
        Me.Label538.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label538.Location = New System.Drawing.Point(8, 119)
        Me.Label538.Name = "Label538"
        Me.Label538.Size = New System.Drawing.Size(14, 16)
        Me.Label538.TabIndex = 60
        Me.Label538.Text = "-"
        Me.PictureBox298.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox298.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox298.Image = My.Resources.Resources.GH__1_
        Me.PictureBox298.Location = New System.Drawing.Point(64, 200)
        Me.PictureBox298.Name = "PictureBox298"
        Me.PictureBox298.Size = New System.Drawing.Size(24, 26)
        Me.PictureBox298.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox298.TabIndex = 59
        Me.PictureBox298.TabStop = False
        Me.PictureBox249.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox249.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox249.Image = CType(resources.GetObject("PictureBox249.Image"), System.Drawing.Image)
        Me.PictureBox249.Location = New System.Drawing.Point(6, 12)
        Me.PictureBox249.Name = "PictureBox249"
        Me.PictureBox249.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox249.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox249.TabIndex = 58
        Me.PictureBox249.TabStop = False
        Me.PictureBox211.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox211.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox211.Image = CType(resources.GetObject("PictureBox211.Image"), System.Drawing.Image)
        Me.PictureBox211.Location = New System.Drawing.Point(10, 173)
        Me.PictureBox211.Name = "PictureBox211"
        Me.PictureBox211.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox211.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox211.TabIndex = 57
        Me.PictureBox211.TabStop = False
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Location = New System.Drawing.Point(119, 169)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox6.TabIndex = 56
        Me.CheckBox6.UseVisualStyleBackColor = True
        Me.CheckBox6.Visible = False
        Me.PictureBox52.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox52.Image = CType(resources.GetObject("PictureBox52.Image"), System.Drawing.Image)
        Me.PictureBox52.Location = New System.Drawing.Point(107, 71)
        Me.PictureBox52.Name = "PictureBox52"
        Me.PictureBox52.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox52.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox52.TabIndex = 46
        Me.PictureBox52.TabStop = False
        Me.PictureBox67.Image = CType(resources.GetObject("PictureBox67.Image"), System.Drawing.Image)
        Me.PictureBox67.Location = New System.Drawing.Point(89, 165)
        Me.PictureBox67.Name = "PictureBox67"
        Me.PictureBox67.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox67.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox67.TabIndex = 55
        Me.PictureBox67.TabStop = False
        Me.PictureBox67.Visible = False
        Me.PictureBox40.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox40.Image = CType(resources.GetObject("PictureBox40.Image"), System.Drawing.Image)
        Me.PictureBox40.Location = New System.Drawing.Point(142, 30)
        Me.PictureBox40.Name = "PictureBox40"
        Me.PictureBox40.Size = New System.Drawing.Size(18, 18)
        Me.PictureBox40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox40.TabIndex = 39
        Me.PictureBox40.TabStop = False
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(13, 165)
        Me.Label63.Name = "Label63"
        Me.Label63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label63.Size = New System.Drawing.Size(16, 16)
        Me.Label63.TabIndex = 54
        Me.Label63.Text = "0"
        Me.Label63.Visible = False
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Location = New System.Drawing.Point(119, 147)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox7.TabIndex = 53
        Me.CheckBox7.UseVisualStyleBackColor = True
        Me.CheckBox7.Visible = False
        Me.Button3.ForeColor = System.Drawing.Color.Black
        Me.Button3.Location = New System.Drawing.Point(104, 188)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 39)
        Me.Button3.TabIndex = 12
        Me.Button3.Text = "شروع"
        Me.Button3.UseVisualStyleBackColor = True
        Me.PictureBox68.Image = CType(resources.GetObject("PictureBox68.Image"), System.Drawing.Image)
        Me.PictureBox68.Location = New System.Drawing.Point(89, 143)
        Me.PictureBox68.Name = "PictureBox68"
        Me.PictureBox68.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox68.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox68.TabIndex = 52
        Me.PictureBox68.TabStop = False
        Me.PictureBox68.Visible = False
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(13, 143)
        Me.Label65.Name = "Label65"
        Me.Label65.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label65.Size = New System.Drawing.Size(16, 16)
        Me.Label65.TabIndex = 51
        Me.Label65.Text = "0"
        Me.Label65.Visible = False
        Me.Label25.AutoSize = True
        Me.Label25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label25.Location = New System.Drawing.Point(5, 117)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(16, 16)
        Me.Label25.TabIndex = 11
        Me.Label25.Text = "0"
        Me.Label25.Visible = False
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(120, 117)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(52, 16)
        Me.Label26.TabIndex = 10
        Me.Label26.Text = "کنسول"
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Location = New System.Drawing.Point(5, 94)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label28.Size = New System.Drawing.Size(66, 16)
        Me.Label28.TabIndex = 8
        Me.Label28.Text = "00:00:00"
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Location = New System.Drawing.Point(139, 92)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(35, 16)
        Me.Label30.TabIndex = 6
        Me.Label30.Text = "مدت"
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Location = New System.Drawing.Point(127, 67)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(45, 16)
        Me.Label32.TabIndex = 4
        Me.Label32.Text = "شروع"
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Location = New System.Drawing.Point(5, 71)
        Me.Label34.Name = "Label34"
        Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label34.Size = New System.Drawing.Size(66, 16)
        Me.Label34.TabIndex = 2
        Me.Label34.Text = "00:00:00"
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label35.ForeColor = System.Drawing.Color.Green
        Me.Label35.Location = New System.Drawing.Point(14, 46)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(20, 16)
        Me.Label35.TabIndex = 1
        Me.Label35.Text = "نام"
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label36.ForeColor = System.Drawing.Color.Blue
        Me.Label36.Location = New System.Drawing.Point(14, 32)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(52, 16)
        Me.Label36.TabIndex = 0
        Me.Label36.Text = "کد مشتری"
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(60, 122)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 26
        Me.PictureBox3.TabStop = False
        Me.GroupBox2.BackColor = System.Drawing.Color.DarkGray
        Me.GroupBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox2.Controls.Add(Me.Label537)
        Me.GroupBox2.Controls.Add(Me.PictureBox297)
        Me.GroupBox2.Controls.Add(Me.PictureBox248)
        Me.GroupBox2.Controls.Add(Me.PictureBox210)
        Me.GroupBox2.Controls.Add(Me.CheckBox4)
        Me.GroupBox2.Controls.Add(Me.PictureBox64)
        Me.GroupBox2.Controls.Add(Me.Label41)
        Me.GroupBox2.Controls.Add(Me.CheckBox5)
        Me.GroupBox2.Controls.Add(Me.PictureBox66)
        Me.GroupBox2.Controls.Add(Me.Label51)
        Me.GroupBox2.Controls.Add(Me.PictureBox51)
        Me.GroupBox2.Controls.Add(Me.PictureBox39)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.Label24)
        Me.GroupBox2.Controls.Add(Me.Button2)
        Me.GroupBox2.Controls.Add(Me.PictureBox2)
        Me.GroupBox2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Black
        Me.GroupBox2.Location = New System.Drawing.Point(760, 2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(183, 232)
        Me.GroupBox2.TabIndex = 26
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "کنسول شماره 2"
        Me.Label537.AutoSize = True
        Me.Label537.BackColor = System.Drawing.Color.Transparent
        Me.Label537.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label537.Location = New System.Drawing.Point(7, 117)
        Me.Label537.Name = "Label537"
        Me.Label537.Size = New System.Drawing.Size(14, 16)
        Me.Label537.TabIndex = 59
        Me.Label537.Text = "-"
        Me.PictureBox297.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox297.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox297.Image = My.Resources.Resources.GH__1_
        Me.PictureBox297.Location = New System.Drawing.Point(65, 199)
        Me.PictureBox297.Name = "PictureBox297"
        Me.PictureBox297.Size = New System.Drawing.Size(24, 26)
        Me.PictureBox297.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox297.TabIndex = 56
        Me.PictureBox297.TabStop = False
        Me.PictureBox248.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox248.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox248.Image = CType(resources.GetObject("PictureBox248.Image"), System.Drawing.Image)
        Me.PictureBox248.Location = New System.Drawing.Point(6, 12)
        Me.PictureBox248.Name = "PictureBox248"
        Me.PictureBox248.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox248.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox248.TabIndex = 58
        Me.PictureBox248.TabStop = False
        Me.PictureBox210.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox210.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox210.Image = CType(resources.GetObject("PictureBox210.Image"), System.Drawing.Image)
        Me.PictureBox210.Location = New System.Drawing.Point(10, 173)
        Me.PictureBox210.Name = "PictureBox210"
        Me.PictureBox210.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox210.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox210.TabIndex = 57
        Me.PictureBox210.TabStop = False
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(122, 167)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox4.TabIndex = 56
        Me.CheckBox4.UseVisualStyleBackColor = True
        Me.CheckBox4.Visible = False
        Me.PictureBox64.Image = CType(resources.GetObject("PictureBox64.Image"), System.Drawing.Image)
        Me.PictureBox64.Location = New System.Drawing.Point(92, 163)
        Me.PictureBox64.Name = "PictureBox64"
        Me.PictureBox64.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox64.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox64.TabIndex = 55
        Me.PictureBox64.TabStop = False
        Me.PictureBox64.Visible = False
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(16, 163)
        Me.Label41.Name = "Label41"
        Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label41.Size = New System.Drawing.Size(16, 16)
        Me.Label41.TabIndex = 54
        Me.Label41.Text = "0"
        Me.Label41.Visible = False
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(122, 145)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox5.TabIndex = 53
        Me.CheckBox5.UseVisualStyleBackColor = True
        Me.CheckBox5.Visible = False
        Me.PictureBox66.Image = CType(resources.GetObject("PictureBox66.Image"), System.Drawing.Image)
        Me.PictureBox66.Location = New System.Drawing.Point(92, 141)
        Me.PictureBox66.Name = "PictureBox66"
        Me.PictureBox66.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox66.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox66.TabIndex = 52
        Me.PictureBox66.TabStop = False
        Me.PictureBox66.Visible = False
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(16, 141)
        Me.Label51.Name = "Label51"
        Me.Label51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label51.Size = New System.Drawing.Size(16, 16)
        Me.Label51.TabIndex = 51
        Me.Label51.Text = "0"
        Me.Label51.Visible = False
        Me.PictureBox51.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox51.Image = CType(resources.GetObject("PictureBox51.Image"), System.Drawing.Image)
        Me.PictureBox51.Location = New System.Drawing.Point(107, 71)
        Me.PictureBox51.Name = "PictureBox51"
        Me.PictureBox51.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox51.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox51.TabIndex = 45
        Me.PictureBox51.TabStop = False
        Me.PictureBox39.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox39.Image = CType(resources.GetObject("PictureBox39.Image"), System.Drawing.Image)
        Me.PictureBox39.Location = New System.Drawing.Point(142, 30)
        Me.PictureBox39.Name = "PictureBox39"
        Me.PictureBox39.Size = New System.Drawing.Size(18, 18)
        Me.PictureBox39.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox39.TabIndex = 38
        Me.PictureBox39.TabStop = False
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(5, 117)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(16, 16)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "0"
        Me.Label13.Visible = False
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(120, 117)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(52, 16)
        Me.Label14.TabIndex = 23
        Me.Label14.Text = "کنسول"
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Location = New System.Drawing.Point(5, 94)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(66, 16)
        Me.Label16.TabIndex = 21
        Me.Label16.Text = "00:00:00"
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Location = New System.Drawing.Point(139, 92)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(35, 16)
        Me.Label18.TabIndex = 19
        Me.Label18.Text = "مدت"
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Location = New System.Drawing.Point(127, 67)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(45, 16)
        Me.Label20.TabIndex = 17
        Me.Label20.Text = "شروع"
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Location = New System.Drawing.Point(5, 71)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(66, 16)
        Me.Label22.TabIndex = 15
        Me.Label22.Text = "00:00:00"
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label23.ForeColor = System.Drawing.Color.Green
        Me.Label23.Location = New System.Drawing.Point(18, 46)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label23.Size = New System.Drawing.Size(20, 16)
        Me.Label23.TabIndex = 14
        Me.Label23.Text = "نام"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label24.ForeColor = System.Drawing.Color.Blue
        Me.Label24.Location = New System.Drawing.Point(20, 32)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(52, 16)
        Me.Label24.TabIndex = 13
        Me.Label24.Text = "کد مشتری"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Button2.ForeColor = System.Drawing.Color.Black
        Me.Button2.Location = New System.Drawing.Point(104, 188)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 39)
        Me.Button2.TabIndex = 12
        Me.Button2.Text = "شروع"
        Me.Button2.UseVisualStyleBackColor = True
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(60, 122)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 25
        Me.PictureBox2.TabStop = False
        Me.GroupBox1.BackColor = System.Drawing.Color.DarkGray
        Me.GroupBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox1.Controls.Add(Me.Label536)
        Me.GroupBox1.Controls.Add(Me.PictureBox296)
        Me.GroupBox1.Controls.Add(Me.PictureBox247)
        Me.GroupBox1.Controls.Add(Me.PictureBox209)
        Me.GroupBox1.Controls.Add(Me.Label39)
        Me.GroupBox1.Controls.Add(Me.Label31)
        Me.GroupBox1.Controls.Add(Me.CheckBox3)
        Me.GroupBox1.Controls.Add(Me.PictureBox165)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.CheckBox2)
        Me.GroupBox1.Controls.Add(Me.PictureBox63)
        Me.GroupBox1.Controls.Add(Me.PictureBox50)
        Me.GroupBox1.Controls.Add(Me.PictureBox38)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(946, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox1.Size = New System.Drawing.Size(183, 232)
        Me.GroupBox1.TabIndex = 25
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "کنسول شماره 1"
        Me.Label536.AutoSize = True
        Me.Label536.BackColor = System.Drawing.Color.Transparent
        Me.Label536.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label536.Location = New System.Drawing.Point(8, 119)
        Me.Label536.Name = "Label536"
        Me.Label536.Size = New System.Drawing.Size(14, 16)
        Me.Label536.TabIndex = 56
        Me.Label536.Text = "-"
        Me.PictureBox296.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox296.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox296.Image = My.Resources.Resources.GH__1_
        Me.PictureBox296.Location = New System.Drawing.Point(63, 200)
        Me.PictureBox296.Name = "PictureBox296"
        Me.PictureBox296.Size = New System.Drawing.Size(24, 26)
        Me.PictureBox296.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox296.TabIndex = 55
        Me.PictureBox296.TabStop = False
        Me.PictureBox247.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox247.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox247.Image = CType(resources.GetObject("PictureBox247.Image"), System.Drawing.Image)
        Me.PictureBox247.Location = New System.Drawing.Point(6, 12)
        Me.PictureBox247.Name = "PictureBox247"
        Me.PictureBox247.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox247.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox247.TabIndex = 54
        Me.PictureBox247.TabStop = False
        Me.PictureBox209.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox209.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox209.Image = My.Resources.Resources.Coffee_icon
        Me.PictureBox209.Location = New System.Drawing.Point(8, 174)
        Me.PictureBox209.Name = "PictureBox209"
        Me.PictureBox209.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox209.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox209.TabIndex = 53
        Me.PictureBox209.TabStop = False
        Me.Label39.AutoSize = True
        Me.Label39.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label39.Location = New System.Drawing.Point(5, 117)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(16, 16)
        Me.Label39.TabIndex = 52
        Me.Label39.Text = "0"
        Me.Label39.Visible = False
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(120, 117)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(52, 16)
        Me.Label31.TabIndex = 51
        Me.Label31.Text = "کنسول"
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(111, 166)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox3.TabIndex = 50
        Me.CheckBox3.UseVisualStyleBackColor = True
        Me.CheckBox3.Visible = False
        Me.PictureBox165.Image = CType(resources.GetObject("PictureBox165.Image"), System.Drawing.Image)
        Me.PictureBox165.Location = New System.Drawing.Point(81, 162)
        Me.PictureBox165.Name = "PictureBox165"
        Me.PictureBox165.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox165.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox165.TabIndex = 49
        Me.PictureBox165.TabStop = False
        Me.PictureBox165.Visible = False
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(5, 162)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(16, 16)
        Me.Label11.TabIndex = 48
        Me.Label11.Text = "0"
        Me.Label11.Visible = False
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(111, 144)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox2.TabIndex = 47
        Me.CheckBox2.UseVisualStyleBackColor = True
        Me.CheckBox2.Visible = False
        Me.PictureBox63.Image = CType(resources.GetObject("PictureBox63.Image"), System.Drawing.Image)
        Me.PictureBox63.Location = New System.Drawing.Point(81, 139)
        Me.PictureBox63.Name = "PictureBox63"
        Me.PictureBox63.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox63.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox63.TabIndex = 46
        Me.PictureBox63.TabStop = False
        Me.PictureBox63.Visible = False
        Me.PictureBox50.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox50.Image = CType(resources.GetObject("PictureBox50.Image"), System.Drawing.Image)
        Me.PictureBox50.Location = New System.Drawing.Point(107, 71)
        Me.PictureBox50.Name = "PictureBox50"
        Me.PictureBox50.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox50.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox50.TabIndex = 45
        Me.PictureBox50.TabStop = False
        Me.PictureBox38.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox38.Image = CType(resources.GetObject("PictureBox38.Image"), System.Drawing.Image)
        Me.PictureBox38.Location = New System.Drawing.Point(142, 30)
        Me.PictureBox38.Name = "PictureBox38"
        Me.PictureBox38.Size = New System.Drawing.Size(18, 18)
        Me.PictureBox38.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox38.TabIndex = 37
        Me.PictureBox38.TabStop = False
    End Sub

End Class
