<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form10
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label427 = New System.Windows.Forms.Label()
        Me.Label426 = New System.Windows.Forms.Label()
        Me.ListBox10 = New System.Windows.Forms.ListBox()
        Me.ListBox9 = New System.Windows.Forms.ListBox()
        Me.Label416 = New System.Windows.Forms.Label()
        Me.Label414 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox56 = New System.Windows.Forms.GroupBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label438 = New System.Windows.Forms.Label()
        Me.PictureBox291 = New System.Windows.Forms.PictureBox()
        Me.Label431 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button46 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button45 = New System.Windows.Forms.Button()
        Me.GroupBox56.SuspendLayout()
        CType(Me.PictureBox291, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label427
        '
        Me.Label427.AutoSize = True
        Me.Label427.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label427.ForeColor = System.Drawing.Color.Black
        Me.Label427.Location = New System.Drawing.Point(361, 9)
        Me.Label427.Name = "Label427"
        Me.Label427.Size = New System.Drawing.Size(185, 16)
        Me.Label427.TabIndex = 41
        Me.Label427.Text = "خدمات و کالاهای موجود بوفه"
        '
        'Label426
        '
        Me.Label426.AutoSize = True
        Me.Label426.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label426.ForeColor = System.Drawing.Color.Black
        Me.Label426.Location = New System.Drawing.Point(95, 9)
        Me.Label426.Name = "Label426"
        Me.Label426.Size = New System.Drawing.Size(70, 16)
        Me.Label426.TabIndex = 40
        Me.Label426.Text = "سبد  خرید"
        '
        'ListBox10
        '
        Me.ListBox10.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ListBox10.ForeColor = System.Drawing.Color.Red
        Me.ListBox10.FormattingEnabled = True
        Me.ListBox10.ItemHeight = 18
        Me.ListBox10.Location = New System.Drawing.Point(4, 37)
        Me.ListBox10.Name = "ListBox10"
        Me.ListBox10.Size = New System.Drawing.Size(235, 94)
        Me.ListBox10.TabIndex = 39
        '
        'ListBox9
        '
        Me.ListBox9.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ListBox9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ListBox9.FormattingEnabled = True
        Me.ListBox9.ItemHeight = 18
        Me.ListBox9.Location = New System.Drawing.Point(308, 37)
        Me.ListBox9.Name = "ListBox9"
        Me.ListBox9.Size = New System.Drawing.Size(250, 94)
        Me.ListBox9.TabIndex = 38
        '
        'Label416
        '
        Me.Label416.AutoSize = True
        Me.Label416.Location = New System.Drawing.Point(-158, 209)
        Me.Label416.Name = "Label416"
        Me.Label416.Size = New System.Drawing.Size(28, 14)
        Me.Label416.TabIndex = 37
        Me.Label416.Text = "تومان"
        '
        'Label414
        '
        Me.Label414.AutoSize = True
        Me.Label414.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label414.ForeColor = System.Drawing.Color.Black
        Me.Label414.Location = New System.Drawing.Point(200, 152)
        Me.Label414.Name = "Label414"
        Me.Label414.Size = New System.Drawing.Size(57, 16)
        Me.Label414.TabIndex = 36
        Me.Label414.Text = "مبلغ کل"
        '
        'TextBox9
        '
        Me.TextBox9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox9.ForeColor = System.Drawing.Color.Red
        Me.TextBox9.Location = New System.Drawing.Point(53, 151)
        Me.TextBox9.MaxLength = 7
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox9.Size = New System.Drawing.Size(144, 26)
        Me.TextBox9.TabIndex = 35
        Me.TextBox9.Text = "0"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 152)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 16)
        Me.Label1.TabIndex = 44
        Me.Label1.Text = "تومان"
        '
        'GroupBox56
        '
        Me.GroupBox56.Controls.Add(Me.Button2)
        Me.GroupBox56.Controls.Add(Me.Label438)
        Me.GroupBox56.Controls.Add(Me.PictureBox291)
        Me.GroupBox56.Controls.Add(Me.Label431)
        Me.GroupBox56.Location = New System.Drawing.Point(4, -5)
        Me.GroupBox56.Name = "GroupBox56"
        Me.GroupBox56.Size = New System.Drawing.Size(554, 252)
        Me.GroupBox56.TabIndex = 84
        Me.GroupBox56.TabStop = False
        Me.GroupBox56.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(182, 214)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 86
        Me.Button2.Text = "ok"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label438
        '
        Me.Label438.AutoSize = True
        Me.Label438.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label438.Location = New System.Drawing.Point(309, 132)
        Me.Label438.Name = "Label438"
        Me.Label438.Size = New System.Drawing.Size(98, 19)
        Me.Label438.TabIndex = 85
        Me.Label438.Text = "کاربر گرامی :"
        '
        'PictureBox291
        '
        Me.PictureBox291.Image = My.Resources.Resources._001_50
        Me.PictureBox291.Location = New System.Drawing.Point(436, 101)
        Me.PictureBox291.Name = "PictureBox291"
        Me.PictureBox291.Size = New System.Drawing.Size(57, 60)
        Me.PictureBox291.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox291.TabIndex = 84
        Me.PictureBox291.TabStop = False
        '
        'Label431
        '
        Me.Label431.AutoSize = True
        Me.Label431.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label431.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label431.Location = New System.Drawing.Point(33, 168)
        Me.Label431.Name = "Label431"
        Me.Label431.Size = New System.Drawing.Size(373, 16)
        Me.Label431.TabIndex = 0
        Me.Label431.Text = "امکان استفاده از این قسمت فقط در نسخه (پیشرفته)  موجود است"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.border10
        Me.PictureBox2.Location = New System.Drawing.Point(0, 236)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(564, 90)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 88
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.food2
        Me.PictureBox1.Location = New System.Drawing.Point(447, 134)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(111, 104)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 46
        Me.PictureBox1.TabStop = False
        '
        'Button46
        '
        Me.Button46.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button46.Image = My.Resources.Resources._Erase
        Me.Button46.Location = New System.Drawing.Point(241, 106)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(29, 26)
        Me.Button46.TabIndex = 43
        Me.Button46.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Blue
        Me.Button1.Image = My.Resources.Resources._001_481
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.Location = New System.Drawing.Point(52, 182)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(213, 53)
        Me.Button1.TabIndex = 45
        Me.Button1.Text = "اضافه به فاکتور مشتری   "
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button45
        '
        Me.Button45.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button45.ForeColor = System.Drawing.Color.Green
        Me.Button45.Image = My.Resources.Resources._001_27
        Me.Button45.Location = New System.Drawing.Point(245, 40)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(51, 33)
        Me.Button45.TabIndex = 42
        Me.Button45.UseVisualStyleBackColor = True
        '
        'Form10
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(563, 327)
        Me.Controls.Add(Me.GroupBox56)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Button46)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ListBox9)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button45)
        Me.Controls.Add(Me.Label427)
        Me.Controls.Add(Me.Label426)
        Me.Controls.Add(Me.ListBox10)
        Me.Controls.Add(Me.Label416)
        Me.Controls.Add(Me.Label414)
        Me.Controls.Add(Me.TextBox9)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form10"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "خدمات ویژه"
        Me.TopMost = True
        Me.GroupBox56.ResumeLayout(False)
        Me.GroupBox56.PerformLayout()
        CType(Me.PictureBox291, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button46 As System.Windows.Forms.Button
    Friend WithEvents Button45 As System.Windows.Forms.Button
    Friend WithEvents Label427 As System.Windows.Forms.Label
    Friend WithEvents Label426 As System.Windows.Forms.Label
    Friend WithEvents ListBox10 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox9 As System.Windows.Forms.ListBox
    Friend WithEvents Label416 As System.Windows.Forms.Label
    Friend WithEvents Label414 As System.Windows.Forms.Label
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox56 As System.Windows.Forms.GroupBox
    Friend WithEvents Label438 As System.Windows.Forms.Label
    Friend WithEvents PictureBox291 As System.Windows.Forms.PictureBox
    Friend WithEvents Label431 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
End Class
