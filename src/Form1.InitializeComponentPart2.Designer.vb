Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.GroupBox51 = New System.Windows.Forms.GroupBox()
        Me.PictureBox345 = New System.Windows.Forms.PictureBox()
        Me.PictureBox284 = New System.Windows.Forms.PictureBox()
        Me.Label412 = New System.Windows.Forms.Label()
        Me.Label413 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label414 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.PictureBox206 = New System.Windows.Forms.PictureBox()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.GroupBox55 = New System.Windows.Forms.GroupBox()
        Me.Label429 = New System.Windows.Forms.Label()
        Me.Label430 = New System.Windows.Forms.Label()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.Label428 = New System.Windows.Forms.Label()
        Me.ListBox11 = New System.Windows.Forms.ListBox()
        Me.PictureBox286 = New System.Windows.Forms.PictureBox()
        Me.Button48 = New System.Windows.Forms.Button()
        Me.Button49 = New System.Windows.Forms.Button()
        Me.Button47 = New System.Windows.Forms.Button()
        Me.TabPage11 = New System.Windows.Forms.TabPage()
        Me.TabControl3 = New System.Windows.Forms.TabControl()
        Me.TabPage13 = New System.Windows.Forms.TabPage()
        Me.Label475 = New System.Windows.Forms.Label()
        Me.Label474 = New System.Windows.Forms.Label()
        Me.PictureBox333 = New System.Windows.Forms.PictureBox()
        Me.PictureBox334 = New System.Windows.Forms.PictureBox()
        Me.PictureBox332 = New System.Windows.Forms.PictureBox()
        Me.Label472 = New System.Windows.Forms.Label()
        Me.Label473 = New System.Windows.Forms.Label()
        Me.Label470 = New System.Windows.Forms.Label()
        Me.Label471 = New System.Windows.Forms.Label()
        Me.Label469 = New System.Windows.Forms.Label()
        Me.Label468 = New System.Windows.Forms.Label()
        Me.Label467 = New System.Windows.Forms.Label()
        Me.DateTimePicker3 = New System.Windows.Forms.DateTimePicker()
        Me.Label466 = New System.Windows.Forms.Label()
        Me.Label465 = New System.Windows.Forms.Label()
        Me.Button52 = New System.Windows.Forms.Button()
        Me.Label464 = New System.Windows.Forms.Label()
        Me.ListBox12 = New System.Windows.Forms.ListBox()
        Me.TabPage12 = New System.Windows.Forms.TabPage()
        Me.Label432 = New System.Windows.Forms.Label()
        Me.ListBox7 = New System.Windows.Forms.ListBox()
        Me.Label418 = New System.Windows.Forms.Label()
        Me.Label417 = New System.Windows.Forms.Label()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.PictureBox287 = New System.Windows.Forms.PictureBox()
        Me.PictureBox288 = New System.Windows.Forms.PictureBox()
        Me.TabPage14 = New System.Windows.Forms.TabPage()
        Me.GroupBox64 = New System.Windows.Forms.GroupBox()
        Me.Label523 = New System.Windows.Forms.Label()
        Me.Label524 = New System.Windows.Forms.Label()
        Me.PictureBox356 = New System.Windows.Forms.PictureBox()
        Me.TabControl4 = New System.Windows.Forms.TabControl()
        Me.TabPage15 = New System.Windows.Forms.TabPage()
        Me.PictureBox350 = New System.Windows.Forms.PictureBox()
        Me.PictureBox349 = New System.Windows.Forms.PictureBox()
        Me.PictureBox348 = New System.Windows.Forms.PictureBox()
        Me.PictureBox347 = New System.Windows.Forms.PictureBox()
        Me.PictureBox346 = New System.Windows.Forms.PictureBox()
        Me.PictureBox343 = New System.Windows.Forms.PictureBox()
        Me.PictureBox341 = New System.Windows.Forms.PictureBox()
        Me.PictureBox342 = New System.Windows.Forms.PictureBox()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.Button53 = New System.Windows.Forms.Button()
        Me.Label478 = New System.Windows.Forms.Label()
        Me.Label482 = New System.Windows.Forms.Label()
        Me.Label476 = New System.Windows.Forms.Label()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.Label480 = New System.Windows.Forms.Label()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.CheckBox74 = New System.Windows.Forms.CheckBox()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.Label481 = New System.Windows.Forms.Label()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.Label477 = New System.Windows.Forms.Label()
        Me.Label483 = New System.Windows.Forms.Label()
        Me.Label479 = New System.Windows.Forms.Label()
        Me.TabPage16 = New System.Windows.Forms.TabPage()
        Me.GroupBox52 = New System.Windows.Forms.GroupBox()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.Label491 = New System.Windows.Forms.Label()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.Label490 = New System.Windows.Forms.Label()
        Me.Label489 = New System.Windows.Forms.Label()
        Me.Label501 = New System.Windows.Forms.Label()
        Me.Label488 = New System.Windows.Forms.Label()
        Me.Label500 = New System.Windows.Forms.Label()
        Me.Label487 = New System.Windows.Forms.Label()
        Me.Label499 = New System.Windows.Forms.Label()
        Me.Label486 = New System.Windows.Forms.Label()
        Me.Label498 = New System.Windows.Forms.Label()
        Me.Label485 = New System.Windows.Forms.Label()
        Me.Label496 = New System.Windows.Forms.Label()
        Me.Label484 = New System.Windows.Forms.Label()
        Me.Label494 = New System.Windows.Forms.Label()
        Me.Label493 = New System.Windows.Forms.Label()
        Me.PictureBox352 = New System.Windows.Forms.PictureBox()
        Me.PictureBox353 = New System.Windows.Forms.PictureBox()
        Me.PictureBox354 = New System.Windows.Forms.PictureBox()
        Me.PictureBox355 = New System.Windows.Forms.PictureBox()
        Me.PictureBox339 = New System.Windows.Forms.PictureBox()
        Me.PictureBox338 = New System.Windows.Forms.PictureBox()
        Me.PictureBox337 = New System.Windows.Forms.PictureBox()
        Me.Label492 = New System.Windows.Forms.Label()
        Me.ListBox13 = New System.Windows.Forms.ListBox()
        Me.PictureBox340 = New System.Windows.Forms.PictureBox()
        Me.Button54 = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label374 = New System.Windows.Forms.Label()
        Me.Label375 = New System.Windows.Forms.Label()
        Me.Label376 = New System.Windows.Forms.Label()
        Me.Label395 = New System.Windows.Forms.Label()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Label396 = New System.Windows.Forms.Label()
        Me.Label397 = New System.Windows.Forms.Label()
        Me.Label398 = New System.Windows.Forms.Label()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.RefreshToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LockToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.وبسایتToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Label408 = New System.Windows.Forms.Label()
        Me.Label409 = New System.Windows.Forms.Label()
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog3 = New System.Windows.Forms.OpenFileDialog()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label419 = New System.Windows.Forms.Label()
        Me.Label420 = New System.Windows.Forms.Label()
        Me.Label421 = New System.Windows.Forms.Label()
        Me.Label422 = New System.Windows.Forms.Label()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.Label535 = New System.Windows.Forms.Label()
        Me.Label572 = New System.Windows.Forms.Label()
        Me.PictureBox357 = New System.Windows.Forms.PictureBox()
        Me.PictureBox290 = New System.Windows.Forms.PictureBox()
        Me.PictureBox295 = New System.Windows.Forms.PictureBox()
        Me.PictureBox289 = New System.Windows.Forms.PictureBox()
        Me.PictureBox148 = New System.Windows.Forms.PictureBox()
        Me.PictureBox335 = New System.Windows.Forms.PictureBox()
        Me.PictureBox246 = New System.Windows.Forms.PictureBox()
        Me.PictureBox283 = New System.Windows.Forms.PictureBox()
        Me.PictureBox208 = New System.Windows.Forms.PictureBox()
        Me.PictureBox37 = New System.Windows.Forms.PictureBox()
        Me.PictureBox156 = New System.Windows.Forms.PictureBox()
        Me.PictureBox155 = New System.Windows.Forms.PictureBox()
        Me.PictureBox154 = New System.Windows.Forms.PictureBox()
        Me.PictureBox160 = New System.Windows.Forms.PictureBox()
        Me.PictureBox285 = New System.Windows.Forms.PictureBox()
        Me.MenuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.پشتیبانگیریToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.بازیابیاطلاعاتToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.پشتیبانگیریازToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.بازیابیاطلاعاتتصاویرToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.تنظیماتToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.وضعیتفعالسازیبرنامهToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.وبسایتToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.دربارهToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.خروجToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PictureBox159 = New System.Windows.Forms.PictureBox()
        Me.MenuStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        CType(Me.PictureBox307, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox258, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox215, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox175, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox176, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox11.SuspendLayout()
        CType(Me.PictureBox306, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox257, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox216, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox173, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox174, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        CType(Me.PictureBox305, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox256, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox217, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox171, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox172, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        CType(Me.PictureBox304, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox255, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox218, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        CType(Me.PictureBox303, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox254, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox219, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        CType(Me.PictureBox302, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox253, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox220, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.PictureBox301, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox252, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox214, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox169, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox170, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.PictureBox300, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox251, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox213, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox167, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox168, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.PictureBox299, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox250, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox212, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox166, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox298, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox249, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox211, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox297, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox248, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox210, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox296, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox247, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox209, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox165, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox358, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox56.SuspendLayout()
        CType(Me.PictureBox291, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox19.SuspendLayout()
        CType(Me.PictureBox319, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox270, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox227, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox187, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox188, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox93, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox94, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox20.SuspendLayout()
        CType(Me.PictureBox318, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox269, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox228, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox185, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox186, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox96, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox97, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox13.SuspendLayout()
        CType(Me.PictureBox313, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox264, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox226, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox104, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox107, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox91, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox14.SuspendLayout()
        CType(Me.PictureBox312, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox263, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox225, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox98, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox101, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox21.SuspendLayout()
        CType(Me.PictureBox317, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox268, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox229, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox183, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox184, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox99, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox15.SuspendLayout()
        CType(Me.PictureBox311, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox262, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox224, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox92, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox95, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox84, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox18.SuspendLayout()
        CType(Me.PictureBox308, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox259, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox221, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox22.SuspendLayout()
        CType(Me.PictureBox316, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox267, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox230, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox181, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox182, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox102, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox103, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox16.SuspendLayout()
        CType(Me.PictureBox310, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox261, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox222, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox24.SuspendLayout()
        CType(Me.PictureBox314, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox265, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox232, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox177, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox178, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox108, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox109, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox17.SuspendLayout()
        CType(Me.PictureBox309, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox260, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox223, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox23.SuspendLayout()
        CType(Me.PictureBox315, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox266, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox231, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox179, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox180, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox105, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox106, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox359, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox57.SuspendLayout()
        CType(Me.PictureBox292, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox25.SuspendLayout()
        CType(Me.PictureBox331, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox277, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox239, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox199, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox200, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox129, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox130, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox26.SuspendLayout()
        CType(Me.PictureBox330, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox278, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox240, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox197, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox198, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox132, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox133, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox27.SuspendLayout()
        CType(Me.PictureBox329, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox279, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox241, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox195, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox196, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox135, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox136, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox28.SuspendLayout()
        CType(Me.PictureBox328, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox280, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox242, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox193, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox194, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox138, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox139, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox29.SuspendLayout()
        CType(Me.PictureBox327, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox281, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox243, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox191, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox192, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox141, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox142, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox30.SuspendLayout()
        CType(Me.PictureBox326, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox282, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox244, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox189, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox190, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox144, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox145, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox31.SuspendLayout()
        CType(Me.PictureBox325, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox276, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox238, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox140, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox143, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox126, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox127, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox32.SuspendLayout()
        CType(Me.PictureBox324, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox275, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox237, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox134, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox137, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox123, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox124, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox33.SuspendLayout()
        CType(Me.PictureBox323, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox274, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox236, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox128, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox131, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox120, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox121, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox34.SuspendLayout()
        CType(Me.PictureBox322, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox273, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox235, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox122, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox125, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox117, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox118, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox34, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox35.SuspendLayout()
        CType(Me.PictureBox321, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox272, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox234, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox116, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox114, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox115, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox36.SuspendLayout()
        CType(Me.PictureBox320, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox271, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox233, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox110, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox113, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox111, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox112, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox360, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.PictureBox162, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox37.SuspendLayout()
        CType(Me.PictureBox201, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox146, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox202, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox41.SuspendLayout()
        Me.GroupBox40.SuspendLayout()
        CType(Me.PictureBox151, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox53.SuspendLayout()
        Me.GroupBox58.SuspendLayout()
        CType(Me.PictureBox293, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox149, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox46.SuspendLayout()
        Me.GroupBox38.SuspendLayout()
        CType(Me.PictureBox344, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox336, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox245, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox147, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox39.SuspendLayout()
        CType(Me.PictureBox150, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox152, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox203, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox61.SuspendLayout()
        Me.GroupBox63.SuspendLayout()
        CType(Me.PictureBox351, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox62.SuspendLayout()
        Me.GroupBox60.SuspendLayout()
        Me.GroupBox44.SuspendLayout()
        CType(Me.PictureBox158, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox43.SuspendLayout()
        CType(Me.PictureBox164, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox48.SuspendLayout()
        Me.GroupBox45.SuspendLayout()
        CType(Me.PictureBox157, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox42.SuspendLayout()
        CType(Me.PictureBox163, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox161, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        Me.GroupBox47.SuspendLayout()
        Me.GroupBox49.SuspendLayout()
        CType(Me.PictureBox204, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox205, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage8.SuspendLayout()
        Me.GroupBox59.SuspendLayout()
        CType(Me.PictureBox294, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl2.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.GroupBox50.SuspendLayout()
        CType(Me.PictureBox207, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox153, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox54.SuspendLayout()
        Me.GroupBox51.SuspendLayout()
        CType(Me.PictureBox345, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox284, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox206, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage10.SuspendLayout()
        Me.GroupBox55.SuspendLayout()
        CType(Me.PictureBox286, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage11.SuspendLayout()
        Me.TabControl3.SuspendLayout()
        Me.TabPage13.SuspendLayout()
        CType(Me.PictureBox333, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox334, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox332, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage12.SuspendLayout()
        CType(Me.PictureBox287, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox288, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage14.SuspendLayout()
        Me.GroupBox64.SuspendLayout()
        CType(Me.PictureBox356, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl4.SuspendLayout()
        Me.TabPage15.SuspendLayout()
        CType(Me.PictureBox350, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox349, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox348, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox347, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox346, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox343, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox341, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox342, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage16.SuspendLayout()
        Me.GroupBox52.SuspendLayout()
        CType(Me.PictureBox352, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox353, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox354, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox355, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox339, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox338, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox337, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox340, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.PictureBox357, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox290, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox295, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox289, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox148, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox335, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox246, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox283, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox208, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox156, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox155, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox154, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox160, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox285, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox159, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'MenuStrip1
        Me.MenuStrip1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.ToolStripMenuItem12})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1147, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        'ToolStripMenuItem2
        Me.ToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem3, Me.گزارشگیریناموتلفنوبدهیمشتریانToolStripMenuItem, Me.ToolStripMenuItem4, Me.ToolStripMenuItem5, Me.ToolStripMenuItem6, Me.گزارشایمیلهایارسالیبهمدیرToolStripMenuItem, Me.ارسالگزارشپایانیصندوقدرروزجاریبهمدیرمرکزToolStripMenuItem, Me.ToolStripMenuItem7, Me.ToolStripMenuItem8, Me.انتقالکدفعالسازToolStripMenuItem, Me.ToolStripMenuItem9, Me.بروزرسانیToolStripMenuItem, Me.ToolStripMenuItem10, Me.ToolStripMenuItem11})
        Me.ToolStripMenuItem2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ToolStripMenuItem2.ForeColor = System.Drawing.Color.Red
        Me.ToolStripMenuItem2.Image = CType(resources.GetObject("ToolStripMenuItem2.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(85, 20)
        Me.ToolStripMenuItem2.Text = "فهرست"
        'ToolStripMenuItem3
        Me.ToolStripMenuItem3.Image = CType(resources.GetObject("ToolStripMenuItem3.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(414, 22)
        Me.ToolStripMenuItem3.Text = "پشتیبان گیری حساب ها"
        'گزارشگیریناموتلفنوبدهیمشتریانToolStripMenuItem
        Me.گزارشگیریناموتلفنوبدهیمشتریانToolStripMenuItem.ForeColor = System.Drawing.Color.Blue
        Me.گزارشگیریناموتلفنوبدهیمشتریانToolStripMenuItem.Image = My.Resources.Resources._002_24
        Me.گزارشگیریناموتلفنوبدهیمشتریانToolStripMenuItem.Name = "گزارشگیریناموتلفنوبدهیمشتریانToolStripMenuItem"
        Me.گزارشگیریناموتلفنوبدهیمشتریانToolStripMenuItem.Size = New System.Drawing.Size(414, 22)
        Me.گزارشگیریناموتلفنوبدهیمشتریانToolStripMenuItem.Text = "گزارش گیری ( نام و تلفن و بدهی) مشتریان"
        'ToolStripMenuItem4
        Me.ToolStripMenuItem4.Image = CType(resources.GetObject("ToolStripMenuItem4.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(414, 22)
        Me.ToolStripMenuItem4.Text = "بازیابی اطلاعات حساب ها"
        'ToolStripMenuItem5
        Me.ToolStripMenuItem5.Image = CType(resources.GetObject("ToolStripMenuItem5.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(414, 22)
        Me.ToolStripMenuItem5.Text = "پشتیبان گیری تصاویر "
        'ToolStripMenuItem6
        Me.ToolStripMenuItem6.Image = CType(resources.GetObject("ToolStripMenuItem6.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(414, 22)
        Me.ToolStripMenuItem6.Text = "بازیابی تصاویر"
        'گزارشایمیلهایارسالیبهمدیرToolStripMenuItem
        Me.گزارشایمیلهایارسالیبهمدیرToolStripMenuItem.Image = My.Resources.Resources.email2
        Me.گزارشایمیلهایارسالیبهمدیرToolStripMenuItem.Name = "گزارشایمیلهایارسالیبهمدیرToolStripMenuItem"
        Me.گزارشایمیلهایارسالیبهمدیرToolStripMenuItem.Size = New System.Drawing.Size(414, 22)
        Me.گزارشایمیلهایارسالیبهمدیرToolStripMenuItem.Text = "گزارش ایمیل های ارسال شده به مدیر باشگاه"
        'ارسالگزارشپایانیصندوقدرروزجاریبهمدیرمرکزToolStripMenuItem
        Me.ارسالگزارشپایانیصندوقدرروزجاریبهمدیرمرکزToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ارسالگزارشپایانیصندوقدرروزجاریبهمدیرمرکزToolStripMenuItem.Image = My.Resources.Resources._002_13
        Me.ارسالگزارشپایانیصندوقدرروزجاریبهمدیرمرکزToolStripMenuItem.Name = "ارسالگزارشپایانیصندوقدرروزجاریبهمدیرمرکزToolStripMenuItem"
        Me.ارسالگزارشپایانیصندوقدرروزجاریبهمدیرمرکزToolStripMenuItem.Size = New System.Drawing.Size(414, 22)
        Me.ارسالگزارشپایانیصندوقدرروزجاریبهمدیرمرکزToolStripMenuItem.Text = "ارسال گزارش پایانی صندوق روز جاری برای مدیر باشگاه"
        'ToolStripMenuItem7
        Me.ToolStripMenuItem7.ForeColor = System.Drawing.Color.Red
        Me.ToolStripMenuItem7.Image = CType(resources.GetObject("ToolStripMenuItem7.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(414, 22)
        Me.ToolStripMenuItem7.Text = "تنظیمات"
        'ToolStripMenuItem8
        Me.ToolStripMenuItem8.Image = CType(resources.GetObject("ToolStripMenuItem8.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(414, 22)
        Me.ToolStripMenuItem8.Text = "وضعیت فعال سازی برنامه"
        'انتقالکدفعالسازToolStripMenuItem
        Me.انتقالکدفعالسازToolStripMenuItem.Name = "انتقالکدفعالسازToolStripMenuItem"
        Me.انتقالکدفعالسازToolStripMenuItem.Size = New System.Drawing.Size(414, 22)
        Me.انتقالکدفعالسازToolStripMenuItem.Text = "انتقال کد فعال ساز"
        'ToolStripMenuItem9
        Me.ToolStripMenuItem9.Image = CType(resources.GetObject("ToolStripMenuItem9.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(414, 22)
        Me.ToolStripMenuItem9.Text = "وب سایت - پشتیبانی"
        'بروزرسانیToolStripMenuItem
        Me.بروزرسانیToolStripMenuItem.Image = My.Resources.Resources._001_40
        Me.بروزرسانیToolStripMenuItem.Name = "بروزرسانیToolStripMenuItem"
        Me.بروزرسانیToolStripMenuItem.Size = New System.Drawing.Size(414, 22)
        Me.بروزرسانیToolStripMenuItem.Text = "بروزرسانی"
        'ToolStripMenuItem10
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(414, 22)
        Me.ToolStripMenuItem10.Text = "درباره"
        'ToolStripMenuItem11
        Me.ToolStripMenuItem11.Image = CType(resources.GetObject("ToolStripMenuItem11.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(414, 22)
        Me.ToolStripMenuItem11.Text = "خروج"
        'ToolStripMenuItem12
        Me.ToolStripMenuItem12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ToolStripMenuItem12.ForeColor = System.Drawing.Color.Blue
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(145, 20)
        Me.ToolStripMenuItem12.Text = "ارتقا به نسخه پیشرفته"
        'رنگزمینهToolStripMenuItem
        Me.رنگزمینهToolStripMenuItem.Name = "رنگزمینهToolStripMenuItem"
        Me.رنگزمینهToolStripMenuItem.Size = New System.Drawing.Size(64, 22)
        Me.رنگزمینهToolStripMenuItem.Text = "رنگ زمینه"
        Me.رنگزمینهToolStripMenuItem.Visible = False
        'ارتقToolStripMenuItem
        Me.ارتقToolStripMenuItem.ForeColor = System.Drawing.Color.Blue
        Me.ارتقToolStripMenuItem.Name = "ارتقToolStripMenuItem"
        Me.ارتقToolStripMenuItem.Size = New System.Drawing.Size(123, 22)
        Me.ارتقToolStripMenuItem.Text = "ارتقا به نسخه پیشرفته"
        'TabControl1
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage14)
        Me.TabControl1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(-3, 30)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TabControl1.RightToLeftLayout = True
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1150, 540)
        Me.TabControl1.TabIndex = 1
        'TabPage1
        Me.TabPage1.BackColor = System.Drawing.Color.DarkGray
        Me.TabPage1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage1.Controls.Add(Me.GroupBox12)
        Me.TabPage1.Controls.Add(Me.GroupBox11)
        Me.TabPage1.Controls.Add(Me.GroupBox10)
        Me.TabPage1.Controls.Add(Me.GroupBox9)
        Me.TabPage1.Controls.Add(Me.GroupBox8)
        Me.TabPage1.Controls.Add(Me.GroupBox7)
        Me.TabPage1.Controls.Add(Me.GroupBox6)
        Me.TabPage1.Controls.Add(Me.GroupBox5)
        Me.TabPage1.Controls.Add(Me.GroupBox4)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.PictureBox358)
        Me.TabPage1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TabPage1.Location = New System.Drawing.Point(4, 28)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1142, 508)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "از 1 تا 12"
        'GroupBox12
        Me.GroupBox12.BackColor = System.Drawing.Color.DarkGray
        Me.GroupBox12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox12.Controls.Add(Me.Label547)
        Me.GroupBox12.Controls.Add(Me.PictureBox307)
        Me.GroupBox12.Controls.Add(Me.PictureBox258)
        Me.GroupBox12.Controls.Add(Me.PictureBox215)
        Me.GroupBox12.Controls.Add(Me.CheckBox24)
        Me.GroupBox12.Controls.Add(Me.PictureBox61)
        Me.GroupBox12.Controls.Add(Me.PictureBox175)
        Me.GroupBox12.Controls.Add(Me.PictureBox49)
        Me.GroupBox12.Controls.Add(Me.Label149)
        Me.GroupBox12.Controls.Add(Me.CheckBox25)
        Me.GroupBox12.Controls.Add(Me.Button7)
        Me.GroupBox12.Controls.Add(Me.PictureBox176)
        Me.GroupBox12.Controls.Add(Me.Label151)
        Me.GroupBox12.Controls.Add(Me.Label73)
        Me.GroupBox12.Controls.Add(Me.Label74)
        Me.GroupBox12.Controls.Add(Me.Label76)
        Me.GroupBox12.Controls.Add(Me.Label78)
        Me.GroupBox12.Controls.Add(Me.Label80)
        Me.GroupBox12.Controls.Add(Me.Label82)
        Me.GroupBox12.Controls.Add(Me.Label83)
        Me.GroupBox12.Controls.Add(Me.Label84)
        Me.GroupBox12.Controls.Add(Me.PictureBox12)
        Me.GroupBox12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox12.ForeColor = System.Drawing.Color.Black
        Me.GroupBox12.Location = New System.Drawing.Point(6, 274)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(183, 232)
        Me.GroupBox12.TabIndex = 36
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "کنسول شماره 12"
        'Label547
        Me.Label547.AutoSize = True
        Me.Label547.BackColor = System.Drawing.Color.Transparent
        Me.Label547.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label547.Location = New System.Drawing.Point(8, 119)
        Me.Label547.Name = "Label547"
        Me.Label547.Size = New System.Drawing.Size(14, 16)
        Me.Label547.TabIndex = 77
        Me.Label547.Text = "-"
        'PictureBox307
        Me.PictureBox307.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox307.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox307.Image = My.Resources.Resources.GH__1_
        Me.PictureBox307.Location = New System.Drawing.Point(64, 197)
        Me.PictureBox307.Name = "PictureBox307"
        Me.PictureBox307.Size = New System.Drawing.Size(24, 26)
        Me.PictureBox307.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox307.TabIndex = 72
        Me.PictureBox307.TabStop = False
        'PictureBox258
        Me.PictureBox258.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox258.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox258.Image = CType(resources.GetObject("PictureBox258.Image"), System.Drawing.Image)
        Me.PictureBox258.Location = New System.Drawing.Point(6, 12)
        Me.PictureBox258.Name = "PictureBox258"
        Me.PictureBox258.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox258.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox258.TabIndex = 76
        Me.PictureBox258.TabStop = False
        'PictureBox215
        Me.PictureBox215.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox215.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox215.Image = CType(resources.GetObject("PictureBox215.Image"), System.Drawing.Image)
        Me.PictureBox215.Location = New System.Drawing.Point(10, 173)
        Me.PictureBox215.Name = "PictureBox215"
        Me.PictureBox215.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox215.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox215.TabIndex = 75
        Me.PictureBox215.TabStop = False
        'CheckBox24
        Me.CheckBox24.AutoSize = True
        Me.CheckBox24.Location = New System.Drawing.Point(120, 174)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox24.TabIndex = 74
        Me.CheckBox24.UseVisualStyleBackColor = True
        Me.CheckBox24.Visible = False
        'PictureBox61
        Me.PictureBox61.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox61.Image = CType(resources.GetObject("PictureBox61.Image"), System.Drawing.Image)
        Me.PictureBox61.Location = New System.Drawing.Point(107, 71)
        Me.PictureBox61.Name = "PictureBox61"
        Me.PictureBox61.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox61.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox61.TabIndex = 49
        Me.PictureBox61.TabStop = False
        'PictureBox175
        Me.PictureBox175.Image = CType(resources.GetObject("PictureBox175.Image"), System.Drawing.Image)
        Me.PictureBox175.Location = New System.Drawing.Point(90, 170)
        Me.PictureBox175.Name = "PictureBox175"
        Me.PictureBox175.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox175.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox175.TabIndex = 73
        Me.PictureBox175.TabStop = False
        Me.PictureBox175.Visible = False
        'PictureBox49
        Me.PictureBox49.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox49.Image = CType(resources.GetObject("PictureBox49.Image"), System.Drawing.Image)
        Me.PictureBox49.Location = New System.Drawing.Point(142, 30)
        Me.PictureBox49.Name = "PictureBox49"
        Me.PictureBox49.Size = New System.Drawing.Size(18, 18)
        Me.PictureBox49.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox49.TabIndex = 48
        Me.PictureBox49.TabStop = False
        'Label149
        Me.Label149.AutoSize = True
        Me.Label149.Location = New System.Drawing.Point(14, 170)
        Me.Label149.Name = "Label149"
        Me.Label149.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label149.Size = New System.Drawing.Size(16, 16)
        Me.Label149.TabIndex = 72
        Me.Label149.Text = "0"
        Me.Label149.Visible = False
        'CheckBox25
        Me.CheckBox25.AutoSize = True
        Me.CheckBox25.Location = New System.Drawing.Point(120, 152)
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox25.TabIndex = 71
        Me.CheckBox25.UseVisualStyleBackColor = True
        Me.CheckBox25.Visible = False
        'Button7
        Me.Button7.ForeColor = System.Drawing.Color.Black
        Me.Button7.Location = New System.Drawing.Point(104, 188)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(75, 39)
        Me.Button7.TabIndex = 12
        Me.Button7.Text = "شروع"
        Me.Button7.UseVisualStyleBackColor = True
        'PictureBox176
        Me.PictureBox176.Image = CType(resources.GetObject("PictureBox176.Image"), System.Drawing.Image)
        Me.PictureBox176.Location = New System.Drawing.Point(90, 148)
        Me.PictureBox176.Name = "PictureBox176"
        Me.PictureBox176.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox176.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox176.TabIndex = 70
        Me.PictureBox176.TabStop = False
        Me.PictureBox176.Visible = False
        'Label151
        Me.Label151.AutoSize = True
        Me.Label151.Location = New System.Drawing.Point(14, 148)
        Me.Label151.Name = "Label151"
        Me.Label151.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label151.Size = New System.Drawing.Size(16, 16)
        Me.Label151.TabIndex = 69
        Me.Label151.Text = "0"
        Me.Label151.Visible = False
        'Label73
        Me.Label73.AutoSize = True
        Me.Label73.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label73.Location = New System.Drawing.Point(5, 117)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(16, 16)
        Me.Label73.TabIndex = 11
        Me.Label73.Text = "0"
        Me.Label73.Visible = False
        'Label74
        Me.Label74.AutoSize = True
        Me.Label74.BackColor = System.Drawing.Color.Transparent
        Me.Label74.ForeColor = System.Drawing.Color.Black
        Me.Label74.Location = New System.Drawing.Point(120, 117)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(52, 16)
        Me.Label74.TabIndex = 10
        Me.Label74.Text = "کنسول"
        'Label76
        Me.Label76.AutoSize = True
        Me.Label76.BackColor = System.Drawing.Color.Transparent
        Me.Label76.Location = New System.Drawing.Point(5, 94)
        Me.Label76.Name = "Label76"
        Me.Label76.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label76.Size = New System.Drawing.Size(66, 16)
        Me.Label76.TabIndex = 8
        Me.Label76.Text = "00:00:00"
        'Label78
        Me.Label78.AutoSize = True
        Me.Label78.BackColor = System.Drawing.Color.Transparent
        Me.Label78.Location = New System.Drawing.Point(139, 92)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(35, 16)
        Me.Label78.TabIndex = 6
        Me.Label78.Text = "مدت"
        'Label80
        Me.Label80.AutoSize = True
        Me.Label80.BackColor = System.Drawing.Color.Transparent
        Me.Label80.Location = New System.Drawing.Point(127, 67)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(45, 16)
        Me.Label80.TabIndex = 4
        Me.Label80.Text = "شروع"
        'Label82
        Me.Label82.AutoSize = True
        Me.Label82.BackColor = System.Drawing.Color.Transparent
        Me.Label82.Location = New System.Drawing.Point(5, 71)
        Me.Label82.Name = "Label82"
        Me.Label82.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label82.Size = New System.Drawing.Size(66, 16)
        Me.Label82.TabIndex = 2
        Me.Label82.Text = "00:00:00"
        'Label83
        Me.Label83.AutoSize = True
        Me.Label83.BackColor = System.Drawing.Color.Transparent
    End Sub

End Class
