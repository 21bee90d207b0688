<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form4
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form4))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.GroupBox56 = New System.Windows.Forms.GroupBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label438 = New System.Windows.Forms.Label()
        Me.Label431 = New System.Windows.Forms.Label()
        Me.PictureBox291 = New System.Windows.Forms.PictureBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.TextBox50 = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.TextBox48 = New System.Windows.Forms.TextBox()
        Me.TextBox49 = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.TextBox39 = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
        Me.TextBox41 = New System.Windows.Forms.TextBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.TextBox42 = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.TextBox43 = New System.Windows.Forms.TextBox()
        Me.TextBox44 = New System.Windows.Forms.TextBox()
        Me.TextBox45 = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.TextBox46 = New System.Windows.Forms.TextBox()
        Me.TextBox47 = New System.Windows.Forms.TextBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.TextBox75 = New System.Windows.Forms.TextBox()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.TextBox51 = New System.Windows.Forms.TextBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.TextBox52 = New System.Windows.Forms.TextBox()
        Me.TextBox53 = New System.Windows.Forms.TextBox()
        Me.TextBox54 = New System.Windows.Forms.TextBox()
        Me.TextBox55 = New System.Windows.Forms.TextBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.TextBox56 = New System.Windows.Forms.TextBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.PictureBox20 = New System.Windows.Forms.PictureBox()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.TextBox76 = New System.Windows.Forms.TextBox()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.TextBox57 = New System.Windows.Forms.TextBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.TextBox58 = New System.Windows.Forms.TextBox()
        Me.TextBox59 = New System.Windows.Forms.TextBox()
        Me.TextBox60 = New System.Windows.Forms.TextBox()
        Me.TextBox61 = New System.Windows.Forms.TextBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.TextBox62 = New System.Windows.Forms.TextBox()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.TabPage11 = New System.Windows.Forms.TabPage()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.TextBox77 = New System.Windows.Forms.TextBox()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.TextBox63 = New System.Windows.Forms.TextBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.TextBox64 = New System.Windows.Forms.TextBox()
        Me.TextBox65 = New System.Windows.Forms.TextBox()
        Me.TextBox66 = New System.Windows.Forms.TextBox()
        Me.TextBox67 = New System.Windows.Forms.TextBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.TextBox68 = New System.Windows.Forms.TextBox()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.TabPage12 = New System.Windows.Forms.TabPage()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.PictureBox22 = New System.Windows.Forms.PictureBox()
        Me.CheckBox13 = New System.Windows.Forms.CheckBox()
        Me.TextBox78 = New System.Windows.Forms.TextBox()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.TextBox69 = New System.Windows.Forms.TextBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.TextBox70 = New System.Windows.Forms.TextBox()
        Me.TextBox71 = New System.Windows.Forms.TextBox()
        Me.TextBox72 = New System.Windows.Forms.TextBox()
        Me.TextBox73 = New System.Windows.Forms.TextBox()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.TextBox74 = New System.Windows.Forms.TextBox()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.TextBox79 = New System.Windows.Forms.TextBox()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.PictureBox25 = New System.Windows.Forms.PictureBox()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.PictureBox24 = New System.Windows.Forms.PictureBox()
        Me.PictureBox23 = New System.Windows.Forms.PictureBox()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.TextBox82 = New System.Windows.Forms.TextBox()
        Me.TextBox81 = New System.Windows.Forms.TextBox()
        Me.TextBox80 = New System.Windows.Forms.TextBox()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.TextBox83 = New System.Windows.Forms.TextBox()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.ComboBox6 = New System.Windows.Forms.ComboBox()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.ComboBox7 = New System.Windows.Forms.ComboBox()
        Me.PictureBox27 = New System.Windows.Forms.PictureBox()
        Me.PictureBox26 = New System.Windows.Forms.PictureBox()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.PictureBox245 = New System.Windows.Forms.PictureBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.CheckBox14 = New System.Windows.Forms.CheckBox()
        Me.TextBox84 = New System.Windows.Forms.TextBox()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox56.SuspendLayout()
        CType(Me.PictureBox291, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage8.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage9.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage10.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage11.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage12.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox245, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(123, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(99, 14)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "تعرفه هر ساعت"
        'TextBox1
        Me.TextBox1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(8, 8)
        Me.TextBox1.MaxLength = 7
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(106, 22)
        Me.TextBox1.TabIndex = 1
        'TextBox2
        Me.TextBox2.Location = New System.Drawing.Point(445, 246)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(106, 22)
        Me.TextBox2.TabIndex = 2
        Me.TextBox2.Visible = False
        'TextBox3
        Me.TextBox3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(8, 132)
        Me.TextBox3.MaxLength = 7
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(106, 22)
        Me.TextBox3.TabIndex = 4
        'Label3
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(123, 138)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 14)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "تعرفه مشتریان ویژه"
        'Label4
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(388, 226)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(236, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "رمز ورود و خروج به بخش های مختلف برنامه"
        'TextBox4
        Me.TextBox4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox4.ForeColor = System.Drawing.Color.Blue
        Me.TextBox4.Location = New System.Drawing.Point(282, 223)
        Me.TextBox4.MaxLength = 7
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBox4.Size = New System.Drawing.Size(106, 21)
        Me.TextBox4.TabIndex = 7
        'TextBox5
        Me.TextBox5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox5.ForeColor = System.Drawing.Color.Blue
        Me.TextBox5.Location = New System.Drawing.Point(282, 248)
        Me.TextBox5.MaxLength = 7
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBox5.Size = New System.Drawing.Size(106, 21)
        Me.TextBox5.TabIndex = 9
        'Label5
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(388, 251)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(47, 13)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "رمز دوم"
        'TextBox18
        Me.TextBox18.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox18.Location = New System.Drawing.Point(6, 105)
        Me.TextBox18.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox18.MaxLength = 7
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(106, 22)
        Me.TextBox18.TabIndex = 47
        'Label17
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(117, 107)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(97, 14)
        Me.Label17.TabIndex = 46
        Me.Label17.Text = "تعرفه چهار نفره"
        'TextBox19
        Me.TextBox19.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox19.Location = New System.Drawing.Point(6, 81)
        Me.TextBox19.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox19.MaxLength = 7
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(106, 22)
        Me.TextBox19.TabIndex = 45
        'Label18
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(118, 84)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(92, 14)
        Me.Label18.TabIndex = 44
        Me.Label18.Text = "تعرفه سه نفره"
        'TextBox20
        Me.TextBox20.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox20.Location = New System.Drawing.Point(6, 55)
        Me.TextBox20.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox20.MaxLength = 7
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(106, 22)
        Me.TextBox20.TabIndex = 43
        'Label19
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(118, 58)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(85, 14)
        Me.Label19.TabIndex = 42
        Me.Label19.Text = "تعرفه دو نفره"
        'TextBox21
        Me.TextBox21.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox21.Location = New System.Drawing.Point(6, 31)
        Me.TextBox21.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox21.MaxLength = 7
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(106, 22)
        Me.TextBox21.TabIndex = 41
        'Label20
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(118, 11)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(99, 14)
        Me.Label20.TabIndex = 36
        Me.Label20.Text = "تعرفه هر ساعت"
        'TextBox22
        Me.TextBox22.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox22.Location = New System.Drawing.Point(6, 8)
        Me.TextBox22.MaxLength = 7
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(106, 22)
        Me.TextBox22.TabIndex = 37
        'Label21
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(118, 35)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(88, 14)
        Me.Label21.TabIndex = 38
        Me.Label21.Text = "تعرفه یک نفره"
        'TextBox23
        Me.TextBox23.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox23.Location = New System.Drawing.Point(6, 131)
        Me.TextBox23.MaxLength = 7
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(106, 22)
        Me.TextBox23.TabIndex = 39
        'Label22
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(118, 133)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(120, 14)
        Me.Label22.TabIndex = 40
        Me.Label22.Text = "تعرفه مشتریان ویژه"
        'TextBox12
        Me.TextBox12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox12.Location = New System.Drawing.Point(6, 105)
        Me.TextBox12.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox12.MaxLength = 7
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(106, 22)
        Me.TextBox12.TabIndex = 35
        'TextBox13
        Me.TextBox13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox13.Location = New System.Drawing.Point(6, 82)
        Me.TextBox13.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox13.MaxLength = 7
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(106, 22)
        Me.TextBox13.TabIndex = 33
        'TextBox14
        Me.TextBox14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox14.Location = New System.Drawing.Point(6, 58)
        Me.TextBox14.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox14.MaxLength = 7
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(106, 22)
        Me.TextBox14.TabIndex = 31
        'TextBox15
        Me.TextBox15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox15.Location = New System.Drawing.Point(6, 35)
        Me.TextBox15.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox15.MaxLength = 7
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(106, 22)
        Me.TextBox15.TabIndex = 29
        'Label14
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(122, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(99, 14)
        Me.Label14.TabIndex = 24
        Me.Label14.Text = "تعرفه هر ساعت"
        'TextBox16
        Me.TextBox16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox16.Location = New System.Drawing.Point(6, 6)
        Me.TextBox16.MaxLength = 7
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(106, 22)
        Me.TextBox16.TabIndex = 25
        'TextBox17
        Me.TextBox17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox17.Location = New System.Drawing.Point(6, 130)
        Me.TextBox17.MaxLength = 7
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(106, 22)
        Me.TextBox17.TabIndex = 27
        'Label16
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(122, 133)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(120, 14)
        Me.Label16.TabIndex = 28
        Me.Label16.Text = "تعرفه مشتریان ویژه"
        'TextBox11
        Me.TextBox11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox11.Location = New System.Drawing.Point(8, 105)
        Me.TextBox11.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox11.MaxLength = 7
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(106, 22)
        Me.TextBox11.TabIndex = 23
        'TextBox10
        Me.TextBox10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox10.Location = New System.Drawing.Point(8, 83)
        Me.TextBox10.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox10.MaxLength = 7
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(106, 22)
        Me.TextBox10.TabIndex = 21
        'TextBox9
        Me.TextBox9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox9.Location = New System.Drawing.Point(8, 60)
        Me.TextBox9.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox9.MaxLength = 7
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(106, 22)
        Me.TextBox9.TabIndex = 19
        'TextBox8
        Me.TextBox8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox8.Location = New System.Drawing.Point(8, 38)
        Me.TextBox8.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox8.MaxLength = 7
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(106, 22)
        Me.TextBox8.TabIndex = 17
        'Label6
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label6.Location = New System.Drawing.Point(388, 330)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(196, 13)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "مدت قرار گرفتن در لیست ویژه به ماه"
        'TextBox6
        Me.TextBox6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(282, 325)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(106, 21)
        Me.TextBox6.TabIndex = 15
        'TextBox7
        Me.TextBox7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(282, 302)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(106, 21)
        Me.TextBox7.TabIndex = 14
        'Label7
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label7.Location = New System.Drawing.Point(388, 307)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(260, 13)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "تعداد مشتری لازم برای قرار گرفتن در لیست ویژه"
        'TabControl1
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Controls.Add(Me.TabPage10)
        Me.TabControl1.Controls.Add(Me.TabPage11)
        Me.TabControl1.Controls.Add(Me.TabPage12)
        Me.TabControl1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(8, 3)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TabControl1.RightToLeftLayout = True
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(646, 216)
        Me.TabControl1.TabIndex = 17
        'TabPage1
        Me.TabPage1.Controls.Add(Me.CheckBox2)
        Me.TabPage1.Controls.Add(Me.PictureBox2)
        Me.TabPage1.Controls.Add(Me.TextBox19)
        Me.TabPage1.Controls.Add(Me.Label22)
        Me.TabPage1.Controls.Add(Me.TextBox23)
        Me.TabPage1.Controls.Add(Me.TextBox18)
        Me.TabPage1.Controls.Add(Me.Label21)
        Me.TabPage1.Controls.Add(Me.Label17)
        Me.TabPage1.Controls.Add(Me.TextBox22)
        Me.TabPage1.Controls.Add(Me.Label20)
        Me.TabPage1.Controls.Add(Me.Label18)
        Me.TabPage1.Controls.Add(Me.TextBox21)
        Me.TabPage1.Controls.Add(Me.TextBox20)
        Me.TabPage1.Controls.Add(Me.Label19)
        Me.TabPage1.Location = New System.Drawing.Point(4, 42)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(638, 170)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "PS 3"
        Me.TabPage1.UseVisualStyleBackColor = True
        'CheckBox2
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox2.Location = New System.Drawing.Point(579, 12)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(53, 18)
        Me.CheckBox2.TabIndex = 49
        Me.CheckBox2.Text = "فعال"
        Me.CheckBox2.UseVisualStyleBackColor = True
        'PictureBox2
        Me.PictureBox2.Image = My.Resources.Resources.ps3
        Me.PictureBox2.Location = New System.Drawing.Point(376, 12)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(133, 141)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 48
        Me.PictureBox2.TabStop = False
        'TabPage2
        Me.TabPage2.Controls.Add(Me.CheckBox3)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.Label15)
        Me.TabPage2.Controls.Add(Me.Label16)
        Me.TabPage2.Controls.Add(Me.TextBox12)
        Me.TabPage2.Controls.Add(Me.TextBox17)
        Me.TabPage2.Controls.Add(Me.TextBox13)
        Me.TabPage2.Controls.Add(Me.TextBox16)
        Me.TabPage2.Controls.Add(Me.Label14)
        Me.TabPage2.Controls.Add(Me.TextBox14)
        Me.TabPage2.Controls.Add(Me.TextBox15)
        Me.TabPage2.Controls.Add(Me.PictureBox3)
        Me.TabPage2.Location = New System.Drawing.Point(4, 42)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(638, 170)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "PS 4"
        Me.TabPage2.UseVisualStyleBackColor = True
        'CheckBox3
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox3.Location = New System.Drawing.Point(579, 11)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(53, 18)
        Me.CheckBox3.TabIndex = 52
        Me.CheckBox3.Text = "فعال"
        Me.CheckBox3.UseVisualStyleBackColor = True
        'Label11
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(122, 37)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(88, 14)
        Me.Label11.TabIndex = 47
        Me.Label11.Text = "تعرفه یک نفره"
        'Label12
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(122, 108)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(97, 14)
        Me.Label12.TabIndex = 50
        Me.Label12.Text = "تعرفه چهار نفره"
        'Label13
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(122, 85)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(92, 14)
        Me.Label13.TabIndex = 49
        Me.Label13.Text = "تعرفه سه نفره"
        'Label15
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(122, 60)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(85, 14)
        Me.Label15.TabIndex = 48
        Me.Label15.Text = "تعرفه دو نفره"
        'PictureBox3
        Me.PictureBox3.Image = My.Resources.Resources.ps41
        Me.PictureBox3.Location = New System.Drawing.Point(376, 11)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(133, 141)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 51
        Me.PictureBox3.TabStop = False
        'TabPage3
        Me.TabPage3.Controls.Add(Me.CheckBox4)
        Me.TabPage3.Controls.Add(Me.Label2)
        Me.TabPage3.Controls.Add(Me.Label8)
        Me.TabPage3.Controls.Add(Me.Label9)
        Me.TabPage3.Controls.Add(Me.Label10)
        Me.TabPage3.Controls.Add(Me.TextBox11)
        Me.TabPage3.Controls.Add(Me.Label3)
        Me.TabPage3.Controls.Add(Me.TextBox3)
        Me.TabPage3.Controls.Add(Me.TextBox10)
        Me.TabPage3.Controls.Add(Me.TextBox1)
        Me.TabPage3.Controls.Add(Me.TextBox9)
        Me.TabPage3.Controls.Add(Me.Label1)
        Me.TabPage3.Controls.Add(Me.TextBox8)
        Me.TabPage3.Controls.Add(Me.PictureBox4)
        Me.TabPage3.Location = New System.Drawing.Point(4, 42)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(638, 170)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Xbox 360"
        Me.TabPage3.UseVisualStyleBackColor = True
        'CheckBox4
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox4.Location = New System.Drawing.Point(581, 8)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(53, 18)
        Me.CheckBox4.TabIndex = 52
        Me.CheckBox4.Text = "فعال"
        Me.CheckBox4.UseVisualStyleBackColor = True
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(123, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 14)
        Me.Label2.TabIndex = 47
        Me.Label2.Text = "تعرفه یک نفره"
        'Label8
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(123, 111)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(97, 14)
        Me.Label8.TabIndex = 50
        Me.Label8.Text = "تعرفه چهار نفره"
        'Label9
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(123, 88)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(92, 14)
        Me.Label9.TabIndex = 49
        Me.Label9.Text = "تعرفه سه نفره"
        'Label10
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(123, 66)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(85, 14)
        Me.Label10.TabIndex = 48
        Me.Label10.Text = "تعرفه دو نفره"
        'PictureBox4
        Me.PictureBox4.Image = My.Resources.Resources.xbox360
        Me.PictureBox4.Location = New System.Drawing.Point(379, 13)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(133, 141)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox4.TabIndex = 51
        Me.PictureBox4.TabStop = False
        'TabPage4
        Me.TabPage4.Controls.Add(Me.CheckBox5)
        Me.TabPage4.Controls.Add(Me.Label24)
        Me.TabPage4.Controls.Add(Me.Label25)
        Me.TabPage4.Controls.Add(Me.Label26)
        Me.TabPage4.Controls.Add(Me.Label28)
        Me.TabPage4.Controls.Add(Me.TextBox24)
        Me.TabPage4.Controls.Add(Me.Label23)
        Me.TabPage4.Controls.Add(Me.TextBox25)
        Me.TabPage4.Controls.Add(Me.TextBox26)
        Me.TabPage4.Controls.Add(Me.TextBox27)
        Me.TabPage4.Controls.Add(Me.TextBox28)
        Me.TabPage4.Controls.Add(Me.Label27)
        Me.TabPage4.Controls.Add(Me.TextBox29)
        Me.TabPage4.Controls.Add(Me.PictureBox5)
        Me.TabPage4.Location = New System.Drawing.Point(4, 42)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(638, 170)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Xbox One"
        Me.TabPage4.UseVisualStyleBackColor = True
        'CheckBox5
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox5.Location = New System.Drawing.Point(581, 10)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(53, 18)
        Me.CheckBox5.TabIndex = 52
        Me.CheckBox5.Text = "فعال"
        Me.CheckBox5.UseVisualStyleBackColor = True
        'Label24
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(126, 39)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(88, 14)
        Me.Label24.TabIndex = 47
        Me.Label24.Text = "تعرفه یک نفره"
        'Label25
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(126, 106)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(97, 14)
        Me.Label25.TabIndex = 50
        Me.Label25.Text = "تعرفه چهار نفره"
        'Label26
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(126, 83)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(92, 14)
        Me.Label26.TabIndex = 49
        Me.Label26.Text = "تعرفه سه نفره"
        'Label28
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(126, 61)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(85, 14)
        Me.Label28.TabIndex = 48
        Me.Label28.Text = "تعرفه دو نفره"
        'TextBox24
        Me.TextBox24.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox24.Location = New System.Drawing.Point(10, 105)
        Me.TextBox24.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox24.MaxLength = 7
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(106, 22)
        Me.TextBox24.TabIndex = 35
        'Label23
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(126, 135)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(120, 14)
        Me.Label23.TabIndex = 28
        Me.Label23.Text = "تعرفه مشتریان ویژه"
        'TextBox25
        Me.TextBox25.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox25.Location = New System.Drawing.Point(10, 132)
        Me.TextBox25.MaxLength = 7
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(106, 22)
        Me.TextBox25.TabIndex = 27
        'TextBox26
        Me.TextBox26.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox26.Location = New System.Drawing.Point(10, 83)
        Me.TextBox26.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox26.MaxLength = 7
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(106, 22)
        Me.TextBox26.TabIndex = 33
        'TextBox27
        Me.TextBox27.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox27.Location = New System.Drawing.Point(10, 8)
        Me.TextBox27.MaxLength = 7
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(106, 22)
        Me.TextBox27.TabIndex = 25
        'TextBox28
        Me.TextBox28.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox28.Location = New System.Drawing.Point(10, 60)
        Me.TextBox28.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox28.MaxLength = 7
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(106, 22)
        Me.TextBox28.TabIndex = 31
        'Label27
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(126, 11)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(99, 14)
        Me.Label27.TabIndex = 24
        Me.Label27.Text = "تعرفه هر ساعت"
        'TextBox29
        Me.TextBox29.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox29.Location = New System.Drawing.Point(10, 38)
        Me.TextBox29.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox29.MaxLength = 7
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(106, 22)
        Me.TextBox29.TabIndex = 29
        'PictureBox5
        Me.PictureBox5.Image = My.Resources.Resources.xboxone
        Me.PictureBox5.Location = New System.Drawing.Point(379, 13)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(133, 141)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox5.TabIndex = 51
        Me.PictureBox5.TabStop = False
        'TabPage5
        Me.TabPage5.Controls.Add(Me.GroupBox56)
        Me.TabPage5.Controls.Add(Me.CheckBox6)
        Me.TabPage5.Controls.Add(Me.Label49)
        Me.TabPage5.Controls.Add(Me.TextBox50)
        Me.TabPage5.Controls.Add(Me.Label47)
        Me.TabPage5.Controls.Add(Me.TextBox48)
        Me.TabPage5.Controls.Add(Me.TextBox49)
        Me.TabPage5.Controls.Add(Me.Label48)
        Me.TabPage5.Controls.Add(Me.PictureBox6)
        Me.TabPage5.Location = New System.Drawing.Point(4, 42)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(638, 170)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "بیلیارد"
        Me.TabPage5.UseVisualStyleBackColor = True
        'GroupBox56
        Me.GroupBox56.Controls.Add(Me.Button2)
        Me.GroupBox56.Controls.Add(Me.Label438)
        Me.GroupBox56.Controls.Add(Me.Label431)
        Me.GroupBox56.Controls.Add(Me.PictureBox291)
        Me.GroupBox56.Location = New System.Drawing.Point(6, 0)
        Me.GroupBox56.Name = "GroupBox56"
        Me.GroupBox56.Size = New System.Drawing.Size(624, 167)
        Me.GroupBox56.TabIndex = 85
        Me.GroupBox56.TabStop = False
        Me.GroupBox56.Visible = False
        'Button2
        Me.Button2.Location = New System.Drawing.Point(182, 225)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 86
        Me.Button2.Text = "ok"
        Me.Button2.UseVisualStyleBackColor = True
        'Label438
        Me.Label438.AutoSize = True
        Me.Label438.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label438.Location = New System.Drawing.Point(325, 74)
        Me.Label438.Name = "Label438"
        Me.Label438.Size = New System.Drawing.Size(67, 13)
        Me.Label438.TabIndex = 85
        Me.Label438.Text = "کاربر گرامی :"
        'Label431
        Me.Label431.AutoSize = True
        Me.Label431.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label431.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label431.Location = New System.Drawing.Point(105, 99)
        Me.Label431.Name = "Label431"
        Me.Label431.Size = New System.Drawing.Size(312, 13)
        Me.Label431.TabIndex = 0
        Me.Label431.Text = "امکان استفاده از این قسمت فقط در نسخه (پیشرفته)  موجود است"
        'PictureBox291
        Me.PictureBox291.Image = My.Resources.Resources._001_50
        Me.PictureBox291.Location = New System.Drawing.Point(398, 29)
        Me.PictureBox291.Name = "PictureBox291"
        Me.PictureBox291.Size = New System.Drawing.Size(57, 60)
        Me.PictureBox291.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox291.TabIndex = 84
        Me.PictureBox291.TabStop = False
        'CheckBox6
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox6.Location = New System.Drawing.Point(577, 12)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(53, 18)
        Me.CheckBox6.TabIndex = 86
        Me.CheckBox6.Text = "فعال"
        Me.CheckBox6.UseVisualStyleBackColor = True
        'Label49
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(121, 96)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(120, 14)
        Me.Label49.TabIndex = 61
        Me.Label49.Text = "تعرفه مشتریان ویژه"
        'TextBox50
        Me.TextBox50.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox50.Location = New System.Drawing.Point(9, 93)
        Me.TextBox50.MaxLength = 7
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(106, 22)
        Me.TextBox50.TabIndex = 60
        'Label47
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(121, 45)
        Me.Label47.Name = "Label47"
        Me.Label47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label47.Size = New System.Drawing.Size(77, 14)
        Me.Label47.TabIndex = 56
        Me.Label47.Text = "8-ball تعرفه"
        'TextBox48
        Me.TextBox48.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox48.Location = New System.Drawing.Point(9, 45)
        Me.TextBox48.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox48.MaxLength = 7
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(106, 22)
        Me.TextBox48.TabIndex = 57
        'TextBox49
        Me.TextBox49.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox49.Location = New System.Drawing.Point(9, 67)
        Me.TextBox49.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox49.MaxLength = 7
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(106, 22)
        Me.TextBox49.TabIndex = 59
        'Label48
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(121, 67)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(86, 14)
        Me.Label48.TabIndex = 58
        Me.Label48.Text = "تعرفه Snoker"
        'PictureBox6
        Me.PictureBox6.Image = My.Resources.Resources.biliyard3
        Me.PictureBox6.Location = New System.Drawing.Point(379, 12)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(133, 141)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox6.TabIndex = 62
        Me.PictureBox6.TabStop = False
        'TabPage6
        Me.TabPage6.Controls.Add(Me.GroupBox1)
        Me.TabPage6.Controls.Add(Me.CheckBox7)
        Me.TabPage6.Controls.Add(Me.Label30)
        Me.TabPage6.Controls.Add(Me.Label31)
        Me.TabPage6.Controls.Add(Me.Label33)
        Me.TabPage6.Controls.Add(Me.Label34)
        Me.TabPage6.Controls.Add(Me.TextBox30)
        Me.TabPage6.Controls.Add(Me.Label29)
        Me.TabPage6.Controls.Add(Me.TextBox31)
        Me.TabPage6.Controls.Add(Me.TextBox32)
        Me.TabPage6.Controls.Add(Me.TextBox33)
        Me.TabPage6.Controls.Add(Me.Label32)
        Me.TabPage6.Controls.Add(Me.TextBox34)
        Me.TabPage6.Controls.Add(Me.TextBox35)
        Me.TabPage6.Controls.Add(Me.PictureBox7)
        Me.TabPage6.Location = New System.Drawing.Point(4, 42)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(638, 170)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "فوتبال دستی"
        Me.TabPage6.UseVisualStyleBackColor = True
        'GroupBox1
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.Label50)
        Me.GroupBox1.Controls.Add(Me.Label51)
        Me.GroupBox1.Controls.Add(Me.PictureBox10)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(626, 167)
        Me.GroupBox1.TabIndex = 86
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Visible = False
        'Button3
        Me.Button3.Location = New System.Drawing.Point(182, 225)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 86
        Me.Button3.Text = "ok"
        Me.Button3.UseVisualStyleBackColor = True
        'Label50
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label50.Location = New System.Drawing.Point(325, 70)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(67, 13)
        Me.Label50.TabIndex = 85
        Me.Label50.Text = "کاربر گرامی :"
        'Label51
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label51.Location = New System.Drawing.Point(90, 98)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(312, 13)
        Me.Label51.TabIndex = 0
        Me.Label51.Text = "امکان استفاده از این قسمت فقط در نسخه (پیشرفته)  موجود است"
        'PictureBox10
        Me.PictureBox10.Image = My.Resources.Resources._001_50
        Me.PictureBox10.Location = New System.Drawing.Point(398, 23)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(57, 60)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox10.TabIndex = 84
        Me.PictureBox10.TabStop = False
        'CheckBox7
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox7.Location = New System.Drawing.Point(579, 10)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(53, 18)
        Me.CheckBox7.TabIndex = 87
        Me.CheckBox7.Text = "فعال"
        Me.CheckBox7.UseVisualStyleBackColor = True
        'Label30
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(123, 42)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(88, 14)
        Me.Label30.TabIndex = 60
        Me.Label30.Text = "تعرفه یک نفره"
        'Label31
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(123, 108)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(97, 14)
        Me.Label31.TabIndex = 63
        Me.Label31.Text = "تعرفه چهار نفره"
        'Label33
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(123, 86)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(92, 14)
        Me.Label33.TabIndex = 62
        Me.Label33.Text = "تعرفه سه نفره"
        'Label34
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(123, 64)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(85, 14)
        Me.Label34.TabIndex = 61
        Me.Label34.Text = "تعرفه دو نفره"
        'TextBox30
        Me.TextBox30.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox30.Location = New System.Drawing.Point(8, 83)
        Me.TextBox30.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox30.MaxLength = 7
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(106, 22)
        Me.TextBox30.TabIndex = 57
        'Label29
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(120, 133)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(120, 14)
        Me.Label29.TabIndex = 52
        Me.Label29.Text = "تعرفه مشتریان ویژه"
        'TextBox31
        Me.TextBox31.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox31.Location = New System.Drawing.Point(8, 131)
        Me.TextBox31.MaxLength = 7
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(106, 22)
        Me.TextBox31.TabIndex = 51
        'TextBox32
        Me.TextBox32.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox32.Location = New System.Drawing.Point(8, 106)
        Me.TextBox32.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox32.MaxLength = 7
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(106, 22)
        Me.TextBox32.TabIndex = 59
        'TextBox33
        Me.TextBox33.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox33.Location = New System.Drawing.Point(8, 8)
        Me.TextBox33.MaxLength = 7
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(106, 22)
        Me.TextBox33.TabIndex = 49
        'Label32
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(120, 11)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(99, 14)
        Me.Label32.TabIndex = 48
        Me.Label32.Text = "تعرفه هر ساعت"
        'TextBox34
        Me.TextBox34.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox34.Location = New System.Drawing.Point(8, 39)
        Me.TextBox34.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox34.MaxLength = 7
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(106, 22)
        Me.TextBox34.TabIndex = 53
        'TextBox35
        Me.TextBox35.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox35.Location = New System.Drawing.Point(8, 61)
        Me.TextBox35.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox35.MaxLength = 7
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(106, 22)
        Me.TextBox35.TabIndex = 55
        'PictureBox7
        Me.PictureBox7.Image = My.Resources.Resources.foosball2
        Me.PictureBox7.Location = New System.Drawing.Point(379, 11)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(133, 141)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox7.TabIndex = 64
        Me.PictureBox7.TabStop = False
        'TabPage7
        Me.TabPage7.Controls.Add(Me.GroupBox2)
        Me.TabPage7.Controls.Add(Me.CheckBox8)
        Me.TabPage7.Controls.Add(Me.Label36)
        Me.TabPage7.Controls.Add(Me.Label37)
        Me.TabPage7.Controls.Add(Me.Label39)
        Me.TabPage7.Controls.Add(Me.Label40)
        Me.TabPage7.Controls.Add(Me.TextBox36)
        Me.TabPage7.Controls.Add(Me.Label35)
        Me.TabPage7.Controls.Add(Me.TextBox37)
        Me.TabPage7.Controls.Add(Me.TextBox38)
        Me.TabPage7.Controls.Add(Me.TextBox39)
        Me.TabPage7.Controls.Add(Me.Label38)
        Me.TabPage7.Controls.Add(Me.TextBox40)
        Me.TabPage7.Controls.Add(Me.TextBox41)
        Me.TabPage7.Controls.Add(Me.PictureBox8)
        Me.TabPage7.Location = New System.Drawing.Point(4, 42)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(638, 170)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "پینگ پنگ"
        Me.TabPage7.UseVisualStyleBackColor = True
        'GroupBox2
        Me.GroupBox2.Controls.Add(Me.Button4)
        Me.GroupBox2.Controls.Add(Me.Label52)
        Me.GroupBox2.Controls.Add(Me.Label53)
        Me.GroupBox2.Controls.Add(Me.PictureBox11)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(625, 164)
        Me.GroupBox2.TabIndex = 87
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Visible = False
        'Button4
        Me.Button4.Location = New System.Drawing.Point(182, 225)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 86
        Me.Button4.Text = "ok"
        Me.Button4.UseVisualStyleBackColor = True
        'Label52
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label52.Location = New System.Drawing.Point(325, 68)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(67, 13)
        Me.Label52.TabIndex = 85
        Me.Label52.Text = "کاربر گرامی :"
        'Label53
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label53.Location = New System.Drawing.Point(81, 98)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(312, 13)
        Me.Label53.TabIndex = 0
        Me.Label53.Text = "امکان استفاده از این قسمت فقط در نسخه (پیشرفته)  موجود است"
        'PictureBox11
        Me.PictureBox11.Image = My.Resources.Resources._001_50
        Me.PictureBox11.Location = New System.Drawing.Point(398, 21)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(57, 60)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox11.TabIndex = 84
        Me.PictureBox11.TabStop = False
        'CheckBox8
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox8.Location = New System.Drawing.Point(578, 8)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(53, 18)
        Me.CheckBox8.TabIndex = 88
        Me.CheckBox8.Text = "فعال"
        Me.CheckBox8.UseVisualStyleBackColor = True
        'Label36
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(121, 43)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(88, 14)
        Me.Label36.TabIndex = 60
        Me.Label36.Text = "تعرفه یک نفره"
        'Label37
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(121, 109)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(97, 14)
        Me.Label37.TabIndex = 63
        Me.Label37.Text = "تعرفه چهار نفره"
        'Label39
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(121, 87)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(92, 14)
        Me.Label39.TabIndex = 62
        Me.Label39.Text = "تعرفه سه نفره"
        'Label40
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(121, 65)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(85, 14)
        Me.Label40.TabIndex = 61
        Me.Label40.Text = "تعرفه دو نفره"
        'TextBox36
        Me.TextBox36.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox36.Location = New System.Drawing.Point(9, 84)
        Me.TextBox36.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox36.MaxLength = 7
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(106, 22)
        Me.TextBox36.TabIndex = 57
        'Label35
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(121, 136)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(120, 14)
        Me.Label35.TabIndex = 52
        Me.Label35.Text = "تعرفه مشتریان ویژه"
        'TextBox37
        Me.TextBox37.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox37.Location = New System.Drawing.Point(9, 134)
        Me.TextBox37.MaxLength = 7
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(106, 22)
        Me.TextBox37.TabIndex = 51
        'TextBox38
        Me.TextBox38.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox38.Location = New System.Drawing.Point(9, 107)
        Me.TextBox38.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox38.MaxLength = 7
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(106, 22)
        Me.TextBox38.TabIndex = 59
        'TextBox39
        Me.TextBox39.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox39.Location = New System.Drawing.Point(9, 9)
        Me.TextBox39.MaxLength = 7
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(106, 22)
        Me.TextBox39.TabIndex = 49
        'Label38
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(121, 12)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(99, 14)
        Me.Label38.TabIndex = 48
        Me.Label38.Text = "تعرفه هر ساعت"
        'TextBox40
        Me.TextBox40.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox40.Location = New System.Drawing.Point(9, 40)
        Me.TextBox40.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox40.MaxLength = 7
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(106, 22)
        Me.TextBox40.TabIndex = 53
        'TextBox41
        Me.TextBox41.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox41.Location = New System.Drawing.Point(9, 62)
        Me.TextBox41.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox41.MaxLength = 7
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(106, 22)
        Me.TextBox41.TabIndex = 55
        'PictureBox8
        Me.PictureBox8.Image = My.Resources.Resources.pingpong
        Me.PictureBox8.Location = New System.Drawing.Point(379, 15)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(133, 141)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox8.TabIndex = 64
        Me.PictureBox8.TabStop = False
        'TabPage8
        Me.TabPage8.Controls.Add(Me.GroupBox3)
        Me.TabPage8.Controls.Add(Me.CheckBox9)
        Me.TabPage8.Controls.Add(Me.Label42)
        Me.TabPage8.Controls.Add(Me.Label43)
        Me.TabPage8.Controls.Add(Me.Label45)
        Me.TabPage8.Controls.Add(Me.Label46)
        Me.TabPage8.Controls.Add(Me.TextBox42)
        Me.TabPage8.Controls.Add(Me.Label41)
        Me.TabPage8.Controls.Add(Me.TextBox43)
        Me.TabPage8.Controls.Add(Me.TextBox44)
        Me.TabPage8.Controls.Add(Me.TextBox45)
        Me.TabPage8.Controls.Add(Me.Label44)
        Me.TabPage8.Controls.Add(Me.TextBox46)
        Me.TabPage8.Controls.Add(Me.TextBox47)
        Me.TabPage8.Controls.Add(Me.PictureBox9)
        Me.TabPage8.Location = New System.Drawing.Point(4, 42)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(638, 170)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "VR - واقعیت مجازی"
        Me.TabPage8.UseVisualStyleBackColor = True
        'GroupBox3
        Me.GroupBox3.Controls.Add(Me.Button5)
        Me.GroupBox3.Controls.Add(Me.Label54)
        Me.GroupBox3.Controls.Add(Me.Label55)
        Me.GroupBox3.Controls.Add(Me.PictureBox12)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 7)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(626, 155)
        Me.GroupBox3.TabIndex = 87
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Visible = False
        'Button5
        Me.Button5.Location = New System.Drawing.Point(182, 225)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 86
        Me.Button5.Text = "ok"
        Me.Button5.UseVisualStyleBackColor = True
        'Label54
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(325, 82)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(67, 13)
        Me.Label54.TabIndex = 85
        Me.Label54.Text = "کاربر گرامی :"
        'Label55
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label55.Location = New System.Drawing.Point(83, 105)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(312, 13)
        Me.Label55.TabIndex = 0
        Me.Label55.Text = "امکان استفاده از این قسمت فقط در نسخه (پیشرفته)  موجود است"
        'PictureBox12
        Me.PictureBox12.Image = My.Resources.Resources._001_50
        Me.PictureBox12.Location = New System.Drawing.Point(398, 38)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(57, 60)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox12.TabIndex = 84
        Me.PictureBox12.TabStop = False
        'CheckBox9
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox9.Location = New System.Drawing.Point(579, 9)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(53, 18)
        Me.CheckBox9.TabIndex = 88
        Me.CheckBox9.Text = "فعال"
        Me.CheckBox9.UseVisualStyleBackColor = True
        'Label42
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(123, 45)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(88, 14)
        Me.Label42.TabIndex = 60
        Me.Label42.Text = "تعرفه یک نفره"
        'Label43
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(123, 111)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(97, 14)
        Me.Label43.TabIndex = 63
        Me.Label43.Text = "تعرفه چهار نفره"
        'Label45
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(123, 88)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(92, 14)
        Me.Label45.TabIndex = 62
        Me.Label45.Text = "تعرفه سه نفره"
        'Label46
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(123, 66)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(85, 14)
        Me.Label46.TabIndex = 61
        Me.Label46.Text = "تعرفه دو نفره"
        'TextBox42
        Me.TextBox42.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox42.Location = New System.Drawing.Point(11, 86)
        Me.TextBox42.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox42.MaxLength = 7
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(106, 22)
        Me.TextBox42.TabIndex = 57
        'Label41
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(123, 133)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(120, 14)
        Me.Label41.TabIndex = 52
        Me.Label41.Text = "تعرفه مشتریان ویژه"
        'TextBox43
        Me.TextBox43.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox43.Location = New System.Drawing.Point(11, 133)
        Me.TextBox43.MaxLength = 7
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(106, 22)
        Me.TextBox43.TabIndex = 51
        'TextBox44
        Me.TextBox44.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox44.Location = New System.Drawing.Point(11, 109)
        Me.TextBox44.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox44.MaxLength = 7
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(106, 22)
        Me.TextBox44.TabIndex = 59
        'TextBox45
        Me.TextBox45.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox45.Location = New System.Drawing.Point(11, 11)
        Me.TextBox45.MaxLength = 7
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(106, 22)
        Me.TextBox45.TabIndex = 49
        'Label44
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(123, 14)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(99, 14)
        Me.Label44.TabIndex = 48
        Me.Label44.Text = "تعرفه هر ساعت"
        'TextBox46
        Me.TextBox46.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox46.Location = New System.Drawing.Point(11, 42)
        Me.TextBox46.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox46.MaxLength = 7
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(106, 22)
        Me.TextBox46.TabIndex = 53
        'TextBox47
        Me.TextBox47.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox47.Location = New System.Drawing.Point(11, 64)
        Me.TextBox47.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox47.MaxLength = 7
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(106, 22)
        Me.TextBox47.TabIndex = 55
        'PictureBox9
        Me.PictureBox9.Image = My.Resources.Resources.vr
        Me.PictureBox9.Location = New System.Drawing.Point(379, 11)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(133, 141)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox9.TabIndex = 64
        Me.PictureBox9.TabStop = False
        'TabPage9
        Me.TabPage9.Controls.Add(Me.GroupBox4)
        Me.TabPage9.Controls.Add(Me.CheckBox10)
        Me.TabPage9.Controls.Add(Me.TextBox75)
        Me.TabPage9.Controls.Add(Me.Label82)
        Me.TabPage9.Controls.Add(Me.Label58)
        Me.TabPage9.Controls.Add(Me.Label59)
        Me.TabPage9.Controls.Add(Me.Label60)
        Me.TabPage9.Controls.Add(Me.Label61)
        Me.TabPage9.Controls.Add(Me.TextBox51)
        Me.TabPage9.Controls.Add(Me.Label62)
        Me.TabPage9.Controls.Add(Me.TextBox52)
        Me.TabPage9.Controls.Add(Me.TextBox53)
        Me.TabPage9.Controls.Add(Me.TextBox54)
        Me.TabPage9.Controls.Add(Me.TextBox55)
        Me.TabPage9.Controls.Add(Me.Label63)
        Me.TabPage9.Controls.Add(Me.TextBox56)
        Me.TabPage9.Controls.Add(Me.PictureBox13)
        Me.TabPage9.Location = New System.Drawing.Point(4, 42)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(638, 170)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "تعریف نشده 1"
        Me.TabPage9.UseVisualStyleBackColor = True
        'GroupBox4
        Me.GroupBox4.Controls.Add(Me.Button7)
        Me.GroupBox4.Controls.Add(Me.Label88)
        Me.GroupBox4.Controls.Add(Me.Label89)
        Me.GroupBox4.Controls.Add(Me.PictureBox19)
        Me.GroupBox4.Location = New System.Drawing.Point(10, -1)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(622, 173)
        Me.GroupBox4.TabIndex = 86
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Visible = False
        'Button7
        Me.Button7.Location = New System.Drawing.Point(182, 225)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(75, 23)
        Me.Button7.TabIndex = 86
        Me.Button7.Text = "ok"
        Me.Button7.UseVisualStyleBackColor = True
        'Label88
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label88.Location = New System.Drawing.Point(299, 88)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(67, 13)
        Me.Label88.TabIndex = 85
        Me.Label88.Text = "کاربر گرامی :"
        'Label89
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label89.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label89.Location = New System.Drawing.Point(57, 113)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(312, 13)
        Me.Label89.TabIndex = 0
        Me.Label89.Text = "امکان استفاده از این قسمت فقط در نسخه (حرفه ای)  موجود است"
        'PictureBox19
        Me.PictureBox19.Image = My.Resources.Resources._001_50
        Me.PictureBox19.Location = New System.Drawing.Point(372, 41)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(57, 60)
        Me.PictureBox19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox19.TabIndex = 84
        Me.PictureBox19.TabStop = False
        'CheckBox10
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox10.Location = New System.Drawing.Point(579, 7)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(53, 18)
        Me.CheckBox10.TabIndex = 87
        Me.CheckBox10.Text = "فعال"
        Me.CheckBox10.UseVisualStyleBackColor = True
        'TextBox75
        Me.TextBox75.ForeColor = System.Drawing.Color.Blue
        Me.TextBox75.Location = New System.Drawing.Point(322, 3)
        Me.TextBox75.MaxLength = 15
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New System.Drawing.Size(132, 22)
        Me.TextBox75.TabIndex = 66
        Me.TextBox75.Text = "تعریف نشده 1"
        'Label82
        Me.Label82.AutoSize = True
        Me.Label82.ForeColor = System.Drawing.Color.Green
        Me.Label82.Location = New System.Drawing.Point(457, 6)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(69, 14)
        Me.Label82.TabIndex = 65
        Me.Label82.Text = "نام کنسول"
        'Label58
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(129, 44)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(88, 14)
        Me.Label58.TabIndex = 60
        Me.Label58.Text = "تعرفه یک نفره"
        'Label59
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(129, 111)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(97, 14)
        Me.Label59.TabIndex = 63
        Me.Label59.Text = "تعرفه چهار نفره"
        'Label60
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(129, 90)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(92, 14)
        Me.Label60.TabIndex = 62
        Me.Label60.Text = "تعرفه سه نفره"
        'Label61
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(129, 66)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(85, 14)
        Me.Label61.TabIndex = 61
        Me.Label61.Text = "تعرفه دو نفره"
        'TextBox51
        Me.TextBox51.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox51.Location = New System.Drawing.Point(13, 110)
        Me.TextBox51.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox51.MaxLength = 7
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(106, 22)
        Me.TextBox51.TabIndex = 59
        'Label62
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(129, 136)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(120, 14)
        Me.Label62.TabIndex = 55
        Me.Label62.Text = "تعرفه مشتریان ویژه"
        'TextBox52
        Me.TextBox52.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox52.Location = New System.Drawing.Point(13, 135)
        Me.TextBox52.MaxLength = 7
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(106, 22)
        Me.TextBox52.TabIndex = 54
        'TextBox53
        Me.TextBox53.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox53.Location = New System.Drawing.Point(13, 88)
        Me.TextBox53.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox53.MaxLength = 7
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New System.Drawing.Size(106, 22)
        Me.TextBox53.TabIndex = 58
        'TextBox54
        Me.TextBox54.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox54.Location = New System.Drawing.Point(13, 13)
        Me.TextBox54.MaxLength = 7
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(106, 22)
        Me.TextBox54.TabIndex = 53
        'TextBox55
        Me.TextBox55.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox55.Location = New System.Drawing.Point(13, 65)
        Me.TextBox55.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox55.MaxLength = 7
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New System.Drawing.Size(106, 22)
        Me.TextBox55.TabIndex = 57
        'Label63
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(129, 16)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(99, 14)
        Me.Label63.TabIndex = 52
        Me.Label63.Text = "تعرفه هر ساعت"
        'TextBox56
        Me.TextBox56.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox56.Location = New System.Drawing.Point(13, 43)
        Me.TextBox56.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox56.MaxLength = 7
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New System.Drawing.Size(106, 22)
        Me.TextBox56.TabIndex = 56
        'PictureBox13
        Me.PictureBox13.Location = New System.Drawing.Point(382, 29)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(133, 141)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox13.TabIndex = 64
        Me.PictureBox13.TabStop = False
        'TabPage10
        Me.TabPage10.Controls.Add(Me.GroupBox5)
        Me.TabPage10.Controls.Add(Me.CheckBox11)
        Me.TabPage10.Controls.Add(Me.TextBox76)
        Me.TabPage10.Controls.Add(Me.Label83)
        Me.TabPage10.Controls.Add(Me.Label64)
        Me.TabPage10.Controls.Add(Me.Label65)
        Me.TabPage10.Controls.Add(Me.Label66)
        Me.TabPage10.Controls.Add(Me.Label67)
        Me.TabPage10.Controls.Add(Me.TextBox57)
        Me.TabPage10.Controls.Add(Me.Label68)
        Me.TabPage10.Controls.Add(Me.TextBox58)
        Me.TabPage10.Controls.Add(Me.TextBox59)
        Me.TabPage10.Controls.Add(Me.TextBox60)
        Me.TabPage10.Controls.Add(Me.TextBox61)
        Me.TabPage10.Controls.Add(Me.Label69)
        Me.TabPage10.Controls.Add(Me.TextBox62)
        Me.TabPage10.Controls.Add(Me.PictureBox14)
        Me.TabPage10.Location = New System.Drawing.Point(4, 42)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(638, 170)
        Me.TabPage10.TabIndex = 9
        Me.TabPage10.Text = "تعریف نشده 2"
        Me.TabPage10.UseVisualStyleBackColor = True
        'GroupBox5
        Me.GroupBox5.Controls.Add(Me.Button8)
        Me.GroupBox5.Controls.Add(Me.Label90)
        Me.GroupBox5.Controls.Add(Me.Label91)
        Me.GroupBox5.Controls.Add(Me.PictureBox20)
        Me.GroupBox5.Location = New System.Drawing.Point(10, -1)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(621, 173)
        Me.GroupBox5.TabIndex = 87
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Visible = False
        'Button8
        Me.Button8.Location = New System.Drawing.Point(182, 225)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(75, 23)
        Me.Button8.TabIndex = 86
        Me.Button8.Text = "ok"
        Me.Button8.UseVisualStyleBackColor = True
        'Label90
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label90.Location = New System.Drawing.Point(299, 88)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(67, 13)
        Me.Label90.TabIndex = 85
        Me.Label90.Text = "کاربر گرامی :"
        'Label91
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label91.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label91.Location = New System.Drawing.Point(51, 120)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(312, 13)
        Me.Label91.TabIndex = 0
        Me.Label91.Text = "امکان استفاده از این قسمت فقط در نسخه (حرفه ای)  موجود است"
        'PictureBox20
        Me.PictureBox20.Image = My.Resources.Resources._001_50
        Me.PictureBox20.Location = New System.Drawing.Point(372, 41)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(57, 60)
        Me.PictureBox20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox20.TabIndex = 84
        Me.PictureBox20.TabStop = False
        'CheckBox11
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox11.Location = New System.Drawing.Point(578, 8)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(53, 18)
        Me.CheckBox11.TabIndex = 88
        Me.CheckBox11.Text = "فعال"
        Me.CheckBox11.UseVisualStyleBackColor = True
        'TextBox76
        Me.TextBox76.ForeColor = System.Drawing.Color.Blue
        Me.TextBox76.Location = New System.Drawing.Point(325, 4)
        Me.TextBox76.MaxLength = 15
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New System.Drawing.Size(132, 22)
        Me.TextBox76.TabIndex = 68
        Me.TextBox76.Text = "تعریف نشده 2"
        'Label83
        Me.Label83.AutoSize = True
        Me.Label83.ForeColor = System.Drawing.Color.Green
        Me.Label83.Location = New System.Drawing.Point(459, 7)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(69, 14)
        Me.Label83.TabIndex = 67
        Me.Label83.Text = "نام کنسول"
        'Label64
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(129, 44)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(88, 14)
        Me.Label64.TabIndex = 60
        Me.Label64.Text = "تعرفه یک نفره"
        'Label65
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(129, 111)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(97, 14)
        Me.Label65.TabIndex = 63
        Me.Label65.Text = "تعرفه چهار نفره"
        'Label66
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(129, 90)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(92, 14)
        Me.Label66.TabIndex = 62
        Me.Label66.Text = "تعرفه سه نفره"
        'Label67
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(129, 66)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(85, 14)
        Me.Label67.TabIndex = 61
        Me.Label67.Text = "تعرفه دو نفره"
        'TextBox57
        Me.TextBox57.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox57.Location = New System.Drawing.Point(13, 110)
        Me.TextBox57.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox57.MaxLength = 7
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New System.Drawing.Size(106, 22)
        Me.TextBox57.TabIndex = 59
        'Label68
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(129, 137)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(120, 14)
        Me.Label68.TabIndex = 55
        Me.Label68.Text = "تعرفه مشتریان ویژه"
        'TextBox58
        Me.TextBox58.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox58.Location = New System.Drawing.Point(13, 134)
        Me.TextBox58.MaxLength = 7
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New System.Drawing.Size(106, 22)
        Me.TextBox58.TabIndex = 54
        'TextBox59
        Me.TextBox59.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox59.Location = New System.Drawing.Point(13, 88)
        Me.TextBox59.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox59.MaxLength = 7
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New System.Drawing.Size(106, 22)
        Me.TextBox59.TabIndex = 58
        'TextBox60
        Me.TextBox60.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox60.Location = New System.Drawing.Point(13, 13)
        Me.TextBox60.MaxLength = 7
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New System.Drawing.Size(106, 22)
        Me.TextBox60.TabIndex = 53
        'TextBox61
        Me.TextBox61.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox61.Location = New System.Drawing.Point(13, 65)
        Me.TextBox61.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox61.MaxLength = 7
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New System.Drawing.Size(106, 22)
        Me.TextBox61.TabIndex = 57
        'Label69
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(129, 16)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(99, 14)
        Me.Label69.TabIndex = 52
        Me.Label69.Text = "تعرفه هر ساعت"
        'TextBox62
        Me.TextBox62.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox62.Location = New System.Drawing.Point(13, 43)
        Me.TextBox62.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox62.MaxLength = 7
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New System.Drawing.Size(106, 22)
        Me.TextBox62.TabIndex = 56
        'PictureBox14
        Me.PictureBox14.Location = New System.Drawing.Point(382, 29)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(133, 141)
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox14.TabIndex = 64
        Me.PictureBox14.TabStop = False
        'TabPage11
        Me.TabPage11.Controls.Add(Me.GroupBox6)
        Me.TabPage11.Controls.Add(Me.CheckBox12)
        Me.TabPage11.Controls.Add(Me.TextBox77)
        Me.TabPage11.Controls.Add(Me.Label84)
        Me.TabPage11.Controls.Add(Me.Label70)
        Me.TabPage11.Controls.Add(Me.Label71)
        Me.TabPage11.Controls.Add(Me.Label72)
        Me.TabPage11.Controls.Add(Me.Label73)
        Me.TabPage11.Controls.Add(Me.TextBox63)
        Me.TabPage11.Controls.Add(Me.Label74)
        Me.TabPage11.Controls.Add(Me.TextBox64)
        Me.TabPage11.Controls.Add(Me.TextBox65)
        Me.TabPage11.Controls.Add(Me.TextBox66)
        Me.TabPage11.Controls.Add(Me.TextBox67)
        Me.TabPage11.Controls.Add(Me.Label75)
        Me.TabPage11.Controls.Add(Me.TextBox68)
        Me.TabPage11.Controls.Add(Me.PictureBox15)
        Me.TabPage11.Location = New System.Drawing.Point(4, 42)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Size = New System.Drawing.Size(638, 170)
        Me.TabPage11.TabIndex = 10
        Me.TabPage11.Text = "تعریف نشده 3"
        Me.TabPage11.UseVisualStyleBackColor = True
        'GroupBox6
        Me.GroupBox6.Controls.Add(Me.Button9)
        Me.GroupBox6.Controls.Add(Me.Label92)
        Me.GroupBox6.Controls.Add(Me.Label93)
        Me.GroupBox6.Controls.Add(Me.PictureBox21)
        Me.GroupBox6.Location = New System.Drawing.Point(10, -1)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(620, 173)
        Me.GroupBox6.TabIndex = 87
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Visible = False
        'Button9
        Me.Button9.Location = New System.Drawing.Point(182, 225)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(75, 23)
        Me.Button9.TabIndex = 86
        Me.Button9.Text = "ok"
        Me.Button9.UseVisualStyleBackColor = True
        'Label92
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label92.Location = New System.Drawing.Point(296, 89)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(67, 13)
        Me.Label92.TabIndex = 85
        Me.Label92.Text = "کاربر گرامی :"
        'Label93
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label93.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label93.Location = New System.Drawing.Point(51, 126)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(312, 13)
        Me.Label93.TabIndex = 0
        Me.Label93.Text = "امکان استفاده از این قسمت فقط در نسخه (حرفه ای)  موجود است"
        'PictureBox21
        Me.PictureBox21.Image = My.Resources.Resources._001_50
        Me.PictureBox21.Location = New System.Drawing.Point(372, 41)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(57, 60)
        Me.PictureBox21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox21.TabIndex = 84
        Me.PictureBox21.TabStop = False
        'CheckBox12
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox12.Location = New System.Drawing.Point(577, 8)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(53, 18)
        Me.CheckBox12.TabIndex = 88
        Me.CheckBox12.Text = "فعال"
        Me.CheckBox12.UseVisualStyleBackColor = True
        'TextBox77
        Me.TextBox77.ForeColor = System.Drawing.Color.Blue
        Me.TextBox77.Location = New System.Drawing.Point(324, 5)
        Me.TextBox77.MaxLength = 15
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New System.Drawing.Size(132, 22)
        Me.TextBox77.TabIndex = 68
        Me.TextBox77.Text = "تعریف نشده 3"
        'Label84
        Me.Label84.AutoSize = True
        Me.Label84.ForeColor = System.Drawing.Color.Green
        Me.Label84.Location = New System.Drawing.Point(458, 8)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(69, 14)
        Me.Label84.TabIndex = 67
        Me.Label84.Text = "نام کنسول"
        'Label70
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(129, 45)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(88, 14)
        Me.Label70.TabIndex = 60
        Me.Label70.Text = "تعرفه یک نفره"
        'Label71
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(129, 111)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(97, 14)
        Me.Label71.TabIndex = 63
        Me.Label71.Text = "تعرفه چهار نفره"
        'Label72
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(129, 91)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(92, 14)
        Me.Label72.TabIndex = 62
        Me.Label72.Text = "تعرفه سه نفره"
        'Label73
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(129, 68)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(85, 14)
        Me.Label73.TabIndex = 61
        Me.Label73.Text = "تعرفه دو نفره"
        'TextBox63
        Me.TextBox63.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox63.Location = New System.Drawing.Point(13, 110)
        Me.TextBox63.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox63.MaxLength = 7
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New System.Drawing.Size(106, 22)
        Me.TextBox63.TabIndex = 59
        'Label74
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(129, 137)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(120, 14)
        Me.Label74.TabIndex = 55
        Me.Label74.Text = "تعرفه مشتریان ویژه"
        'TextBox64
        Me.TextBox64.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox64.Location = New System.Drawing.Point(13, 134)
        Me.TextBox64.MaxLength = 7
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New System.Drawing.Size(106, 22)
        Me.TextBox64.TabIndex = 54
        'TextBox65
        Me.TextBox65.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox65.Location = New System.Drawing.Point(13, 88)
        Me.TextBox65.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox65.MaxLength = 7
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New System.Drawing.Size(106, 22)
        Me.TextBox65.TabIndex = 58
        'TextBox66
        Me.TextBox66.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox66.Location = New System.Drawing.Point(13, 13)
        Me.TextBox66.MaxLength = 7
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New System.Drawing.Size(106, 22)
        Me.TextBox66.TabIndex = 53
        'TextBox67
        Me.TextBox67.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox67.Location = New System.Drawing.Point(13, 65)
        Me.TextBox67.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox67.MaxLength = 7
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New System.Drawing.Size(106, 22)
        Me.TextBox67.TabIndex = 57
        'Label75
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(129, 16)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(99, 14)
        Me.Label75.TabIndex = 52
        Me.Label75.Text = "تعرفه هر ساعت"
        'TextBox68
        Me.TextBox68.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox68.Location = New System.Drawing.Point(13, 43)
        Me.TextBox68.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox68.MaxLength = 7
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New System.Drawing.Size(106, 22)
        Me.TextBox68.TabIndex = 56
        'PictureBox15
        Me.PictureBox15.Location = New System.Drawing.Point(382, 30)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(133, 141)
        Me.PictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox15.TabIndex = 64
        Me.PictureBox15.TabStop = False
        'TabPage12
        Me.TabPage12.Controls.Add(Me.GroupBox7)
        Me.TabPage12.Controls.Add(Me.CheckBox13)
        Me.TabPage12.Controls.Add(Me.TextBox78)
        Me.TabPage12.Controls.Add(Me.Label85)
        Me.TabPage12.Controls.Add(Me.Label76)
        Me.TabPage12.Controls.Add(Me.Label77)
        Me.TabPage12.Controls.Add(Me.Label78)
        Me.TabPage12.Controls.Add(Me.Label79)
        Me.TabPage12.Controls.Add(Me.TextBox69)
        Me.TabPage12.Controls.Add(Me.Label80)
        Me.TabPage12.Controls.Add(Me.TextBox70)
        Me.TabPage12.Controls.Add(Me.TextBox71)
        Me.TabPage12.Controls.Add(Me.TextBox72)
        Me.TabPage12.Controls.Add(Me.TextBox73)
        Me.TabPage12.Controls.Add(Me.Label81)
        Me.TabPage12.Controls.Add(Me.TextBox74)
        Me.TabPage12.Controls.Add(Me.PictureBox16)
        Me.TabPage12.Location = New System.Drawing.Point(4, 42)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Size = New System.Drawing.Size(638, 170)
        Me.TabPage12.TabIndex = 11
        Me.TabPage12.Text = "تعریف نشده 4"
        Me.TabPage12.UseVisualStyleBackColor = True
        'GroupBox7
        Me.GroupBox7.Controls.Add(Me.Button10)
        Me.GroupBox7.Controls.Add(Me.Label94)
        Me.GroupBox7.Controls.Add(Me.Label95)
        Me.GroupBox7.Controls.Add(Me.PictureBox22)
        Me.GroupBox7.Location = New System.Drawing.Point(10, -1)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(620, 173)
        Me.GroupBox7.TabIndex = 87
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Visible = False
        'Button10
        Me.Button10.Location = New System.Drawing.Point(182, 225)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(75, 23)
        Me.Button10.TabIndex = 86
        Me.Button10.Text = "ok"
        Me.Button10.UseVisualStyleBackColor = True
        'Label94
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label94.Location = New System.Drawing.Point(299, 94)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(67, 13)
        Me.Label94.TabIndex = 85
        Me.Label94.Text = "کاربر گرامی :"
        'Label95
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label95.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label95.Location = New System.Drawing.Point(51, 124)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(312, 13)
        Me.Label95.TabIndex = 0
        Me.Label95.Text = "امکان استفاده از این قسمت فقط در نسخه (حرفه ای)  موجود است"
        'PictureBox22
        Me.PictureBox22.Image = My.Resources.Resources._001_50
        Me.PictureBox22.Location = New System.Drawing.Point(372, 41)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(57, 60)
        Me.PictureBox22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox22.TabIndex = 84
        Me.PictureBox22.TabStop = False
        'CheckBox13
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox13.Location = New System.Drawing.Point(577, 7)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(53, 18)
        Me.CheckBox13.TabIndex = 88
        Me.CheckBox13.Text = "فعال"
        Me.CheckBox13.UseVisualStyleBackColor = True
        'TextBox78
        Me.TextBox78.ForeColor = System.Drawing.Color.Blue
        Me.TextBox78.Location = New System.Drawing.Point(319, 4)
        Me.TextBox78.MaxLength = 15
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New System.Drawing.Size(136, 22)
        Me.TextBox78.TabIndex = 68
        Me.TextBox78.Text = "تعریف نشده 4"
        'Label85
        Me.Label85.AutoSize = True
        Me.Label85.ForeColor = System.Drawing.Color.Green
        Me.Label85.Location = New System.Drawing.Point(457, 7)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(69, 14)
        Me.Label85.TabIndex = 67
        Me.Label85.Text = "نام کنسول"
        'Label76
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(129, 44)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(88, 14)
        Me.Label76.TabIndex = 60
        Me.Label76.Text = "تعرفه یک نفره"
        'Label77
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(129, 112)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(97, 14)
        Me.Label77.TabIndex = 63
        Me.Label77.Text = "تعرفه چهار نفره"
        'Label78
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(129, 89)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(92, 14)
        Me.Label78.TabIndex = 62
        Me.Label78.Text = "تعرفه سه نفره"
        'Label79
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(129, 66)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(85, 14)
        Me.Label79.TabIndex = 61
        Me.Label79.Text = "تعرفه دو نفره"
        'TextBox69
        Me.TextBox69.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox69.Location = New System.Drawing.Point(13, 110)
        Me.TextBox69.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox69.MaxLength = 7
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New System.Drawing.Size(106, 22)
        Me.TextBox69.TabIndex = 59
        'Label80
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(129, 136)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(120, 14)
        Me.Label80.TabIndex = 55
        Me.Label80.Text = "تعرفه مشتریان ویژه"
        'TextBox70
        Me.TextBox70.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox70.Location = New System.Drawing.Point(13, 135)
        Me.TextBox70.MaxLength = 7
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New System.Drawing.Size(106, 22)
        Me.TextBox70.TabIndex = 54
        'TextBox71
        Me.TextBox71.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox71.Location = New System.Drawing.Point(13, 88)
        Me.TextBox71.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox71.MaxLength = 7
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New System.Drawing.Size(106, 22)
        Me.TextBox71.TabIndex = 58
        'TextBox72
        Me.TextBox72.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox72.Location = New System.Drawing.Point(13, 13)
        Me.TextBox72.MaxLength = 7
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New System.Drawing.Size(106, 22)
        Me.TextBox72.TabIndex = 53
        'TextBox73
        Me.TextBox73.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox73.Location = New System.Drawing.Point(13, 65)
        Me.TextBox73.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox73.MaxLength = 7
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New System.Drawing.Size(106, 22)
        Me.TextBox73.TabIndex = 57
        'Label81
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(129, 16)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(99, 14)
        Me.Label81.TabIndex = 52
        Me.Label81.Text = "تعرفه هر ساعت"
        'TextBox74
        Me.TextBox74.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox74.Location = New System.Drawing.Point(13, 43)
        Me.TextBox74.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox74.MaxLength = 7
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New System.Drawing.Size(106, 22)
        Me.TextBox74.TabIndex = 56
        'PictureBox16
        Me.PictureBox16.Location = New System.Drawing.Point(382, 29)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(133, 141)
        Me.PictureBox16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox16.TabIndex = 64
        Me.PictureBox16.TabStop = False
        'ComboBox1
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"PS 3", "PS 4", "Xbox 360", "Xbox One", "بیلیارد", "فوتبال دستی", "پینگ پنگ", "VR - واقعیت مجازی"})
        Me.ComboBox1.Location = New System.Drawing.Point(282, 348)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(106, 21)
        Me.ComboBox1.TabIndex = 18
        'Label56
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label56.Location = New System.Drawing.Point(388, 352)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(228, 13)
        Me.Label56.TabIndex = 19
        Me.Label56.Text = "کنسول پیشفرض انتخاب شده هنگام تحویل"
        'Label57
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label57.Location = New System.Drawing.Point(388, 399)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(85, 13)
        Me.Label57.TabIndex = 22
        Me.Label57.Text = "زنگ اتمام زمان"
        'ComboBox2
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"cucko", "digital", "old", "alarm"})
        Me.ComboBox2.Location = New System.Drawing.Point(282, 396)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(106, 21)
        Me.ComboBox2.TabIndex = 21
        'Label86
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label86.ForeColor = System.Drawing.Color.Blue
        Me.Label86.Location = New System.Drawing.Point(388, 423)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(59, 13)
        Me.Label86.TabIndex = 24
        Me.Label86.Text = "چاپ رسید"
        'ComboBox3
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"عدم چاپ", "چاپ همیشگی", "چاپ انتخابی"})
        Me.ComboBox3.Location = New System.Drawing.Point(282, 420)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(106, 21)
        Me.ComboBox3.TabIndex = 23
        'TextBox79
        Me.TextBox79.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox79.ForeColor = System.Drawing.Color.Blue
        Me.TextBox79.Location = New System.Drawing.Point(190, 447)
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox79.Size = New System.Drawing.Size(198, 21)
        Me.TextBox79.TabIndex = 25
        Me.TextBox79.Text = "مرکز بازی های رایانه ای"
        'Label87
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label87.Location = New System.Drawing.Point(388, 452)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(77, 13)
        Me.Label87.TabIndex = 26
        Me.Label87.Text = "نام مرکز بازی"
        'GroupBox8
        Me.GroupBox8.BackColor = System.Drawing.Color.DarkGray
        Me.GroupBox8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.GroupBox8.Controls.Add(Me.GroupBox9)
        Me.GroupBox8.Controls.Add(Me.PictureBox23)
        Me.GroupBox8.Controls.Add(Me.Label103)
        Me.GroupBox8.Controls.Add(Me.Label102)
        Me.GroupBox8.Controls.Add(Me.Label101)
        Me.GroupBox8.Controls.Add(Me.NumericUpDown2)
        Me.GroupBox8.Controls.Add(Me.NumericUpDown1)
        Me.GroupBox8.Controls.Add(Me.ComboBox4)
        Me.GroupBox8.Controls.Add(Me.TextBox82)
        Me.GroupBox8.Controls.Add(Me.TextBox81)
        Me.GroupBox8.Controls.Add(Me.TextBox80)
        Me.GroupBox8.Controls.Add(Me.Label100)
        Me.GroupBox8.Controls.Add(Me.Label99)
        Me.GroupBox8.Controls.Add(Me.Label98)
        Me.GroupBox8.Controls.Add(Me.CheckBox1)
        Me.GroupBox8.Controls.Add(Me.Label97)
        Me.GroupBox8.Controls.Add(Me.Label96)
        Me.GroupBox8.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox8.Location = New System.Drawing.Point(4, 230)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox8.Size = New System.Drawing.Size(272, 212)
        Me.GroupBox8.TabIndex = 55
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "اطلاع رسانی گزارش صندوق از طریق ایمیل"
        'GroupBox9
        Me.GroupBox9.Controls.Add(Me.PictureBox25)
        Me.GroupBox9.Controls.Add(Me.Button11)
        Me.GroupBox9.Controls.Add(Me.Label104)
        Me.GroupBox9.Controls.Add(Me.Label105)
        Me.GroupBox9.Controls.Add(Me.PictureBox24)
        Me.GroupBox9.Location = New System.Drawing.Point(6, 15)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(256, 192)
        Me.GroupBox9.TabIndex = 88
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Visible = False
        'PictureBox25
        Me.PictureBox25.Image = My.Resources.Resources.email2
        Me.PictureBox25.Location = New System.Drawing.Point(6, 10)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(58, 54)
        Me.PictureBox25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox25.TabIndex = 87
        Me.PictureBox25.TabStop = False
        'Button11
        Me.Button11.Location = New System.Drawing.Point(182, 225)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(75, 23)
        Me.Button11.TabIndex = 86
        Me.Button11.Text = "ok"
        Me.Button11.UseVisualStyleBackColor = True
        'Label104
        Me.Label104.AutoSize = True
        Me.Label104.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label104.Location = New System.Drawing.Point(155, 83)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(67, 13)
        Me.Label104.TabIndex = 85
        Me.Label104.Text = "کاربر گرامی :"
        'Label105
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label105.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label105.Location = New System.Drawing.Point(58, 109)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(161, 26)
        Me.Label105.TabIndex = 0
        Me.Label105.Text = "امکان استفاده از این قسمت فقط " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "در نسخه (حرفه ای)  موجود است"
        'PictureBox24
        Me.PictureBox24.Image = My.Resources.Resources._001_50
        Me.PictureBox24.Location = New System.Drawing.Point(197, 33)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(40, 39)
        Me.PictureBox24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox24.TabIndex = 84
        Me.PictureBox24.TabStop = False
        'PictureBox23
        Me.PictureBox23.Image = My.Resources.Resources.email2
        Me.PictureBox23.Location = New System.Drawing.Point(6, 13)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(58, 54)
        Me.PictureBox23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox23.TabIndex = 55
        Me.PictureBox23.TabStop = False
        'Label103
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label103.ForeColor = System.Drawing.Color.White
        Me.Label103.Location = New System.Drawing.Point(34, 192)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(33, 13)
        Me.Label103.TabIndex = 32
        Me.Label103.Text = "دقیقه"
        'Label102
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label102.ForeColor = System.Drawing.Color.White
        Me.Label102.Location = New System.Drawing.Point(119, 190)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(12, 13)
        Me.Label102.TabIndex = 31
        Me.Label102.Text = "و"
        'Label101
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label101.ForeColor = System.Drawing.Color.White
        Me.Label101.Location = New System.Drawing.Point(188, 190)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(38, 13)
        Me.Label101.TabIndex = 30
        Me.Label101.Text = "ساعت"
        'NumericUpDown2
        Me.NumericUpDown2.Enabled = False
        Me.NumericUpDown2.Location = New System.Drawing.Point(69, 188)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.ReadOnly = True
        Me.NumericUpDown2.Size = New System.Drawing.Size(46, 18)
        Me.NumericUpDown2.TabIndex = 29
        'NumericUpDown1
        Me.NumericUpDown1.Enabled = False
        Me.NumericUpDown1.Location = New System.Drawing.Point(133, 189)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.ReadOnly = True
        Me.NumericUpDown1.Size = New System.Drawing.Size(46, 18)
        Me.NumericUpDown1.TabIndex = 28
        'ComboBox4
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox4.Enabled = False
        Me.ComboBox4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"هر یک ساعت", "هر دو ساعت", "هر سه ساعت", "هر چهار ساعت", "هر پنج ساعت", "هر شش ساعت", "هر هفت ساعت", "هر هشت ساعت", "هر نه ساعت", "هر ده ساعت", "یک بار ارسال در ساعت مشخص"})
        Me.ComboBox4.Location = New System.Drawing.Point(5, 146)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(192, 21)
        Me.ComboBox4.TabIndex = 27
        'TextBox82
        Me.TextBox82.Enabled = False
        Me.TextBox82.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox82.Location = New System.Drawing.Point(7, 117)
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox82.Size = New System.Drawing.Size(156, 21)
        Me.TextBox82.TabIndex = 26
        'TextBox81
        Me.TextBox81.Enabled = False
        Me.TextBox81.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox81.Location = New System.Drawing.Point(7, 90)
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox81.Size = New System.Drawing.Size(171, 21)
        Me.TextBox81.TabIndex = 25
        'TextBox80
        Me.TextBox80.Enabled = False
        Me.TextBox80.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox80.Location = New System.Drawing.Point(7, 67)
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox80.Size = New System.Drawing.Size(190, 21)
        Me.TextBox80.TabIndex = 24
        'Label100
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label100.ForeColor = System.Drawing.Color.White
        Me.Label100.Location = New System.Drawing.Point(51, 171)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(145, 13)
        Me.Label100.TabIndex = 23
        Me.Label100.Text = "زمان یک بار ارسال (24 ساعته)"
        'Label99
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label99.ForeColor = System.Drawing.Color.White
        Me.Label99.Location = New System.Drawing.Point(203, 151)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(61, 13)
        Me.Label99.TabIndex = 22
        Me.Label99.Text = "حالت ارسال"
        'Label98
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label98.ForeColor = System.Drawing.Color.White
        Me.Label98.Location = New System.Drawing.Point(169, 121)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(96, 13)
        Me.Label98.TabIndex = 21
        Me.Label98.Text = "ایمیل مدیر مجموعه"
        'CheckBox1
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CheckBox1.ForeColor = System.Drawing.Color.Green
        Me.CheckBox1.Location = New System.Drawing.Point(200, 28)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(53, 18)
        Me.CheckBox1.TabIndex = 20
        Me.CheckBox1.Text = "فعال"
        Me.CheckBox1.UseVisualStyleBackColor = True
        'Label97
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label97.ForeColor = System.Drawing.Color.White
        Me.Label97.Location = New System.Drawing.Point(184, 95)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(81, 13)
        Me.Label97.TabIndex = 8
        Me.Label97.Text = "رمز ایمیل ارسال"
        'Label96
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label96.ForeColor = System.Drawing.Color.White
        Me.Label96.Location = New System.Drawing.Point(203, 71)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(63, 13)
        Me.Label96.TabIndex = 7
        Me.Label96.Text = "ایمیل ارسال"
        'Label106
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label106.ForeColor = System.Drawing.Color.Red
        Me.Label106.Location = New System.Drawing.Point(388, 279)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(253, 13)
        Me.Label106.TabIndex = 56
        Me.Label106.Text = "رمز حذف گزارش های صندوق و ورود به تنظیمات"
        'TextBox83
        Me.TextBox83.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox83.ForeColor = System.Drawing.Color.Blue
        Me.TextBox83.Location = New System.Drawing.Point(282, 275)
        Me.TextBox83.MaxLength = 7
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBox83.Size = New System.Drawing.Size(106, 21)
        Me.TextBox83.TabIndex = 57
        'Label107
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label107.ForeColor = System.Drawing.Color.Magenta
        Me.Label107.Location = New System.Drawing.Point(392, 374)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(185, 13)
        Me.Label107.TabIndex = 59
        Me.Label107.Text = "حالت پیشفرض نمایش ایستگاه ها"
        'ComboBox5
        Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {"غیر سفارشی", "سفارشی"})
        Me.ComboBox5.Location = New System.Drawing.Point(282, 372)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(106, 21)
        Me.ComboBox5.TabIndex = 60
        'Label108
        Me.Label108.AutoSize = True
        Me.Label108.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label108.Location = New System.Drawing.Point(388, 480)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(166, 13)
        Me.Label108.TabIndex = 63
        Me.Label108.Text = "نوع رند کردن مبلغ قابل پرداخت"
        'ComboBox6
        Me.ComboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Items.AddRange(New Object() {"100 تومانی", "500 تومانی"})
        Me.ComboBox6.Location = New System.Drawing.Point(282, 476)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ComboBox6.Size = New System.Drawing.Size(106, 21)
        Me.ComboBox6.TabIndex = 62
        'Label109
        Me.Label109.AutoSize = True
        Me.Label109.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label109.Location = New System.Drawing.Point(104, 480)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(170, 13)
        Me.Label109.TabIndex = 66
        Me.Label109.Text = "دکمه بستن فاکتور بدون پرداخت"
        'ComboBox7
        Me.ComboBox7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {"فعال", "غیر فعال"})
        Me.ComboBox7.Location = New System.Drawing.Point(8, 477)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ComboBox7.Size = New System.Drawing.Size(93, 21)
        Me.ComboBox7.TabIndex = 65
        'PictureBox27
        Me.PictureBox27.Image = My.Resources.Resources.US_dollar
        Me.PictureBox27.Location = New System.Drawing.Point(555, 472)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(24, 31)
        Me.PictureBox27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox27.TabIndex = 64
        Me.PictureBox27.TabStop = False
        'PictureBox26
        Me.PictureBox26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox26.Image = My.Resources.Resources.view_png_icon_4
        Me.PictureBox26.Location = New System.Drawing.Point(433, 245)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(28, 28)
        Me.PictureBox26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox26.TabIndex = 61
        Me.PictureBox26.TabStop = False
        'Button12
        Me.Button12.BackgroundImage = My.Resources.Resources.brush_add
        Me.Button12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button12.Enabled = False
        Me.Button12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.ForeColor = System.Drawing.Color.Magenta
        Me.Button12.Location = New System.Drawing.Point(517, 389)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(137, 81)
        Me.Button12.TabIndex = 58
        Me.Button12.Text = "سفارشی سازی نمایش ایستگاه ها"
        Me.Button12.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button12.UseVisualStyleBackColor = True
        'PictureBox18
        Me.PictureBox18.Image = My.Resources.Resources.unnamlhhed
        Me.PictureBox18.Location = New System.Drawing.Point(469, 420)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(28, 28)
        Me.PictureBox18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox18.TabIndex = 54
        Me.PictureBox18.TabStop = False
        'PictureBox17
        Me.PictureBox17.Image = My.Resources.Resources._2489081
        Me.PictureBox17.Location = New System.Drawing.Point(471, 392)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox17.TabIndex = 53
        Me.PictureBox17.TabStop = False
        'PictureBox245
        Me.PictureBox245.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PictureBox245.Image = My.Resources.Resources._001_42
        Me.PictureBox245.Location = New System.Drawing.Point(489, 245)
        Me.PictureBox245.Name = "PictureBox245"
        Me.PictureBox245.Size = New System.Drawing.Size(35, 35)
        Me.PictureBox245.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox245.TabIndex = 27
        Me.PictureBox245.TabStop = False
        'Button6
        Me.Button6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.Red
        Me.Button6.Image = My.Resources.Resources.reset
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button6.Location = New System.Drawing.Point(1, 551)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(149, 27)
        Me.Button6.TabIndex = 20
        Me.Button6.Text = "حذف کلیه داده ها"
        Me.Button6.UseVisualStyleBackColor = True
        'Button1
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Green
        Me.Button1.Image = My.Resources.Resources._002_101
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(384, 536)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(270, 42)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "ذخیره تنظیمات"
        Me.Button1.UseVisualStyleBackColor = True
        'PictureBox1
        Me.PictureBox1.Image = My.Resources.Resources.onebit_09
        Me.PictureBox1.Location = New System.Drawing.Point(569, 237)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(85, 70)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 11
        Me.PictureBox1.TabStop = False
        'CheckBox14
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox14.Location = New System.Drawing.Point(391, 508)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox14.Size = New System.Drawing.Size(124, 20)
        Me.CheckBox14.TabIndex = 68
        Me.CheckBox14.Text = "پشتیبان گیر اتوماتیک"
        Me.CheckBox14.UseVisualStyleBackColor = True
        'TextBox84
        Me.TextBox84.Location = New System.Drawing.Point(8, 506)
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.ReadOnly = True
        Me.TextBox84.Size = New System.Drawing.Size(268, 22)
        Me.TextBox84.TabIndex = 69
        'Label110
        Me.Label110.AutoSize = True
        Me.Label110.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label110.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label110.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label110.Location = New System.Drawing.Point(287, 509)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(98, 15)
        Me.Label110.TabIndex = 70
        Me.Label110.Text = "مسیر ذخیره فایل"
        'Form4
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.ClientSize = New System.Drawing.Size(662, 581)
        Me.Controls.Add(Me.Label110)
        Me.Controls.Add(Me.TextBox84)
        Me.Controls.Add(Me.CheckBox14)
        Me.Controls.Add(Me.Label109)
        Me.Controls.Add(Me.ComboBox7)
        Me.Controls.Add(Me.PictureBox27)
        Me.Controls.Add(Me.Label108)
        Me.Controls.Add(Me.ComboBox6)
        Me.Controls.Add(Me.PictureBox26)
        Me.Controls.Add(Me.ComboBox5)
        Me.Controls.Add(Me.Label107)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Label106)
        Me.Controls.Add(Me.TextBox83)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.PictureBox18)
        Me.Controls.Add(Me.PictureBox17)
        Me.Controls.Add(Me.PictureBox245)
        Me.Controls.Add(Me.TextBox79)
        Me.Controls.Add(Me.Label87)
        Me.Controls.Add(Me.Label86)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.PictureBox1)
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form4"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "  تنظیمات"
        Me.TopMost = True
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.GroupBox56.ResumeLayout(False)
        Me.GroupBox56.PerformLayout()
        CType(Me.PictureBox291, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage10.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage11.ResumeLayout(False)
        Me.TabPage11.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage12.ResumeLayout(False)
        Me.TabPage12.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox245, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
