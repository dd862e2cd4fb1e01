Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.PageSetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DescriptionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.TextBoxFTconnect = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TextBoxAVRconnect = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TextBoxSoftwareVer = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.ButtonProgram = New System.Windows.Forms.Button()
        Me.LabelProgram = New System.Windows.Forms.Label()
        Me.LabelRead = New System.Windows.Forms.Label()
        Me.ButtonRead = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox22 = New System.Windows.Forms.GroupBox()
        Me.Label275 = New System.Windows.Forms.Label()
        Me.Label276 = New System.Windows.Forms.Label()
        Me.Label277 = New System.Windows.Forms.Label()
        Me.NumericUpDown481 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown482 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown483 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown484 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown485 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown486 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown487 = New System.Windows.Forms.NumericUpDown()
        Me.Label278 = New System.Windows.Forms.Label()
        Me.NumericUpDown488 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown489 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown490 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown491 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown492 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown493 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown494 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown495 = New System.Windows.Forms.NumericUpDown()
        Me.Label279 = New System.Windows.Forms.Label()
        Me.NumericUpDown496 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown497 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown498 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown499 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown500 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown501 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown502 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown503 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown504 = New System.Windows.Forms.NumericUpDown()
        Me.Label280 = New System.Windows.Forms.Label()
        Me.Label281 = New System.Windows.Forms.Label()
        Me.NumericUpDown505 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown506 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown507 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown508 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown509 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown510 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown511 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown512 = New System.Windows.Forms.NumericUpDown()
        Me.Label282 = New System.Windows.Forms.Label()
        Me.Label283 = New System.Windows.Forms.Label()
        Me.Label284 = New System.Windows.Forms.Label()
        Me.Label285 = New System.Windows.Forms.Label()
        Me.Label286 = New System.Windows.Forms.Label()
        Me.Label287 = New System.Windows.Forms.Label()
        Me.Label288 = New System.Windows.Forms.Label()
        Me.Label289 = New System.Windows.Forms.Label()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.Label290 = New System.Windows.Forms.Label()
        Me.Label291 = New System.Windows.Forms.Label()
        Me.Label292 = New System.Windows.Forms.Label()
        Me.NumericUpDown513 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown514 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown515 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown516 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown517 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown518 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown519 = New System.Windows.Forms.NumericUpDown()
        Me.Label293 = New System.Windows.Forms.Label()
        Me.NumericUpDown520 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown521 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown522 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown523 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown524 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown525 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown526 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown527 = New System.Windows.Forms.NumericUpDown()
        Me.Label294 = New System.Windows.Forms.Label()
        Me.NumericUpDown528 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown529 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown530 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown531 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown532 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown533 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown534 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown535 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown536 = New System.Windows.Forms.NumericUpDown()
        Me.Label295 = New System.Windows.Forms.Label()
        Me.Label296 = New System.Windows.Forms.Label()
        Me.NumericUpDown537 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown538 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown539 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown540 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown541 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown542 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown543 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown544 = New System.Windows.Forms.NumericUpDown()
        Me.Label297 = New System.Windows.Forms.Label()
        Me.Label298 = New System.Windows.Forms.Label()
        Me.Label299 = New System.Windows.Forms.Label()
        Me.Label300 = New System.Windows.Forms.Label()
        Me.Label301 = New System.Windows.Forms.Label()
        Me.Label302 = New System.Windows.Forms.Label()
        Me.Label303 = New System.Windows.Forms.Label()
        Me.Label304 = New System.Windows.Forms.Label()
        Me.GroupBox24 = New System.Windows.Forms.GroupBox()
        Me.Label305 = New System.Windows.Forms.Label()
        Me.Label306 = New System.Windows.Forms.Label()
        Me.Label307 = New System.Windows.Forms.Label()
        Me.NumericUpDown545 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown546 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown547 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown548 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown549 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown550 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown551 = New System.Windows.Forms.NumericUpDown()
        Me.Label308 = New System.Windows.Forms.Label()
        Me.NumericUpDown552 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown553 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown554 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown555 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown556 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown557 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown558 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown559 = New System.Windows.Forms.NumericUpDown()
        Me.Label309 = New System.Windows.Forms.Label()
        Me.NumericUpDown560 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown561 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown562 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown563 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown564 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown565 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown566 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown567 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown568 = New System.Windows.Forms.NumericUpDown()
        Me.Label310 = New System.Windows.Forms.Label()
        Me.Label311 = New System.Windows.Forms.Label()
        Me.NumericUpDown569 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown570 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown571 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown572 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown573 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown574 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown575 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown576 = New System.Windows.Forms.NumericUpDown()
        Me.Label312 = New System.Windows.Forms.Label()
        Me.Label313 = New System.Windows.Forms.Label()
        Me.Label314 = New System.Windows.Forms.Label()
        Me.Label315 = New System.Windows.Forms.Label()
        Me.Label316 = New System.Windows.Forms.Label()
        Me.Label317 = New System.Windows.Forms.Label()
        Me.Label318 = New System.Windows.Forms.Label()
        Me.Label319 = New System.Windows.Forms.Label()
        Me.Label320 = New System.Windows.Forms.Label()
        Me.NumericUpDown577 = New System.Windows.Forms.NumericUpDown()
        Me.LabelProgramProgress = New System.Windows.Forms.Label()
        Me.LabelReadProgress = New System.Windows.Forms.Label()
        Me.ProgressBar = New System.Windows.Forms.ProgressBar()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LabelFileName = New System.Windows.Forms.Label()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.LabelDescription = New System.Windows.Forms.Label()
        Me.Misc = New System.Windows.Forms.TabPage()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.ExupPositionVolt = New System.Windows.Forms.Label()
        Me.ExupPosition = New System.Windows.Forms.Label()
        Me.SwitchPosition = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.RpmDetected = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.RecallExup = New System.Windows.Forms.CheckBox()
        Me.Deviation = New System.Windows.Forms.NumericUpDown()
        Me.RpmDetection = New System.Windows.Forms.CheckBox()
        Me.OpenPosition = New System.Windows.Forms.NumericUpDown()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.TabControl = New System.Windows.Forms.TabControl()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        CType(Me.NumericUpDown481, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown482, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown483, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown484, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown485, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown486, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown487, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown488, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown489, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown490, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown491, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown492, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown493, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown494, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown495, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown496, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown497, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown498, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown499, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown500, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown501, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown502, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown503, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown504, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown505, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown506, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown507, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown508, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown509, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown510, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown511, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown512, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox23.SuspendLayout()
        CType(Me.NumericUpDown513, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown514, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown515, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown516, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown517, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown518, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown519, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown520, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown521, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown522, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown523, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown524, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown525, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown526, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown527, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown528, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown529, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown530, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown531, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown532, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown533, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown534, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown535, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown536, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown537, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown538, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown539, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown540, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown541, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown542, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown543, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown544, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox24.SuspendLayout()
        CType(Me.NumericUpDown545, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown546, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown547, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown548, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown549, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown550, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown551, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown552, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown553, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown554, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown555, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown556, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown557, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown558, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown559, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown560, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown561, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown562, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown563, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown564, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown565, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown566, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown567, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown568, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown569, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown570, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown571, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown572, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown573, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown574, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown575, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown576, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown577, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.Misc.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        CType(Me.Deviation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OpenPosition, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.DescriptionToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(762, 24)
        Me.MenuStrip1.TabIndex = 37
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripMenuItem, Me.SaveToolStripMenuItem1, Me.ToolStripSeparator1, Me.PageSetupToolStripMenuItem, Me.PrintToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.OpenToolStripMenuItem.Text = "Open"
        '
        'SaveToolStripMenuItem1
        '
        Me.SaveToolStripMenuItem1.Name = "SaveToolStripMenuItem1"
        Me.SaveToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.SaveToolStripMenuItem1.Text = "Save As"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(149, 6)
        '
        'PageSetupToolStripMenuItem
        '
        Me.PageSetupToolStripMenuItem.Name = "PageSetupToolStripMenuItem"
        Me.PageSetupToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.PageSetupToolStripMenuItem.Text = "Page Setup"
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.PrintToolStripMenuItem.Text = "Print"
        '
        'DescriptionToolStripMenuItem
        '
        Me.DescriptionToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem})
        Me.DescriptionToolStripMenuItem.Name = "DescriptionToolStripMenuItem"
        Me.DescriptionToolStripMenuItem.Size = New System.Drawing.Size(79, 20)
        Me.DescriptionToolStripMenuItem.Text = "Description"
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(98, 22)
        Me.NewToolStripMenuItem.Text = "New"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(52, 20)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'TextBoxFTconnect
        '
        Me.TextBoxFTconnect.BackColor = System.Drawing.Color.Salmon
        Me.TextBoxFTconnect.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TextBoxFTconnect.Location = New System.Drawing.Point(14, 20)
        Me.TextBoxFTconnect.Name = "TextBoxFTconnect"
        Me.TextBoxFTconnect.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxFTconnect.TabIndex = 21
        Me.TextBoxFTconnect.Text = "not connected"
        Me.TextBoxFTconnect.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TextBoxFTconnect)
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox2.Location = New System.Drawing.Point(18, 85)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(128, 50)
        Me.GroupBox2.TabIndex = 47
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Programmer"
        '
        'TextBoxAVRconnect
        '
        Me.TextBoxAVRconnect.BackColor = System.Drawing.Color.Salmon
        Me.TextBoxAVRconnect.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TextBoxAVRconnect.Location = New System.Drawing.Point(14, 20)
        Me.TextBoxAVRconnect.Name = "TextBoxAVRconnect"
        Me.TextBoxAVRconnect.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxAVRconnect.TabIndex = 21
        Me.TextBoxAVRconnect.Text = "not connected"
        Me.TextBoxAVRconnect.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TextBoxAVRconnect)
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox3.Location = New System.Drawing.Point(152, 85)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(128, 50)
        Me.GroupBox3.TabIndex = 48
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Product"
        '
        'TextBoxSoftwareVer
        '
        Me.TextBoxSoftwareVer.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBoxSoftwareVer.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TextBoxSoftwareVer.Location = New System.Drawing.Point(14, 20)
        Me.TextBoxSoftwareVer.Name = "TextBoxSoftwareVer"
        Me.TextBoxSoftwareVer.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxSoftwareVer.TabIndex = 21
        Me.TextBoxSoftwareVer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.TextBoxSoftwareVer)
        Me.GroupBox4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox4.Location = New System.Drawing.Point(286, 85)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(128, 50)
        Me.GroupBox4.TabIndex = 49
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Firmware"
        '
        'ButtonProgram
        '
        Me.ButtonProgram.Location = New System.Drawing.Point(586, 85)
        Me.ButtonProgram.Name = "ButtonProgram"
        Me.ButtonProgram.Size = New System.Drawing.Size(75, 23)
        Me.ButtonProgram.TabIndex = 52
        Me.ButtonProgram.Text = "Program"
        Me.ButtonProgram.UseVisualStyleBackColor = True
        '
        'LabelProgram
        '
        Me.LabelProgram.BackColor = System.Drawing.Color.Gainsboro
        Me.LabelProgram.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelProgram.Location = New System.Drawing.Point(667, 86)
        Me.LabelProgram.Name = "LabelProgram"
        Me.LabelProgram.Size = New System.Drawing.Size(80, 20)
        Me.LabelProgram.TabIndex = 22
        Me.LabelProgram.Text = "---"
        Me.LabelProgram.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRead
        '
        Me.LabelRead.BackColor = System.Drawing.Color.Gainsboro
        Me.LabelRead.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelRead.Location = New System.Drawing.Point(667, 115)
        Me.LabelRead.Name = "LabelRead"
        Me.LabelRead.Size = New System.Drawing.Size(80, 20)
        Me.LabelRead.TabIndex = 53
        Me.LabelRead.Text = "---"
        Me.LabelRead.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonRead
        '
        Me.ButtonRead.Location = New System.Drawing.Point(586, 114)
        Me.ButtonRead.Name = "ButtonRead"
        Me.ButtonRead.Size = New System.Drawing.Size(75, 23)
        Me.ButtonRead.TabIndex = 54
        Me.ButtonRead.Text = "Read"
        Me.ButtonRead.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'GroupBox22
        '
        Me.GroupBox22.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GroupBox22.Controls.Add(Me.Label275)
        Me.GroupBox22.Controls.Add(Me.Label276)
        Me.GroupBox22.Controls.Add(Me.Label277)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown481)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown482)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown483)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown484)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown485)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown486)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown487)
        Me.GroupBox22.Controls.Add(Me.Label278)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown488)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown489)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown490)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown491)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown492)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown493)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown494)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown495)
        Me.GroupBox22.Controls.Add(Me.Label279)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown496)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown497)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown498)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown499)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown500)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown501)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown502)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown503)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown504)
        Me.GroupBox22.Controls.Add(Me.Label280)
        Me.GroupBox22.Controls.Add(Me.Label281)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown505)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown506)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown507)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown508)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown509)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown510)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown511)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown512)
        Me.GroupBox22.Controls.Add(Me.Label282)
        Me.GroupBox22.Controls.Add(Me.Label283)
        Me.GroupBox22.Controls.Add(Me.Label284)
        Me.GroupBox22.Controls.Add(Me.Label285)
        Me.GroupBox22.Controls.Add(Me.Label286)
        Me.GroupBox22.Controls.Add(Me.Label287)
        Me.GroupBox22.Controls.Add(Me.Label288)
        Me.GroupBox22.Controls.Add(Me.Label289)
        Me.GroupBox22.Location = New System.Drawing.Point(6, 225)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(584, 156)
        Me.GroupBox22.TabIndex = 156
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "Gear Group 2"
        '
        'Label275
        '
        Me.Label275.AutoSize = True
        Me.Label275.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label275.Location = New System.Drawing.Point(6, 119)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(72, 13)
        Me.Label275.TabIndex = 154
        Me.Label275.Text = "TPS 67-100%"
        '
        'Label276
        '
        Me.Label276.AutoSize = True
        Me.Label276.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label276.Location = New System.Drawing.Point(6, 93)
        Me.Label276.Name = "Label276"
        Me.Label276.Size = New System.Drawing.Size(66, 13)
        Me.Label276.TabIndex = 153
        Me.Label276.Text = "TPS 34-66%"
        '
        'Label277
        '
        Me.Label277.AutoSize = True
        Me.Label277.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label277.Location = New System.Drawing.Point(6, 67)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(60, 13)
        Me.Label277.TabIndex = 152
        Me.Label277.Text = "TPS 0-33%"
        '
        'NumericUpDown481
        '
        Me.NumericUpDown481.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown481.Location = New System.Drawing.Point(483, 117)
        Me.NumericUpDown481.Name = "NumericUpDown481"
        Me.NumericUpDown481.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown481.TabIndex = 151
        Me.NumericUpDown481.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown481.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown482
        '
        Me.NumericUpDown482.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown482.Location = New System.Drawing.Point(426, 117)
        Me.NumericUpDown482.Name = "NumericUpDown482"
        Me.NumericUpDown482.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown482.TabIndex = 150
        Me.NumericUpDown482.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown482.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown483
        '
        Me.NumericUpDown483.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown483.Location = New System.Drawing.Point(369, 117)
        Me.NumericUpDown483.Name = "NumericUpDown483"
        Me.NumericUpDown483.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown483.TabIndex = 149
        Me.NumericUpDown483.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown483.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown484
        '
        Me.NumericUpDown484.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown484.Location = New System.Drawing.Point(312, 117)
        Me.NumericUpDown484.Name = "NumericUpDown484"
        Me.NumericUpDown484.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown484.TabIndex = 148
        Me.NumericUpDown484.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown485
        '
        Me.NumericUpDown485.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown485.Location = New System.Drawing.Point(255, 117)
        Me.NumericUpDown485.Name = "NumericUpDown485"
        Me.NumericUpDown485.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown485.TabIndex = 147
        Me.NumericUpDown485.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown486
        '
        Me.NumericUpDown486.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown486.Location = New System.Drawing.Point(198, 117)
        Me.NumericUpDown486.Name = "NumericUpDown486"
        Me.NumericUpDown486.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown486.TabIndex = 146
        Me.NumericUpDown486.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown487
        '
        Me.NumericUpDown487.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown487.Location = New System.Drawing.Point(141, 117)
        Me.NumericUpDown487.Name = "NumericUpDown487"
        Me.NumericUpDown487.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown487.TabIndex = 145
        Me.NumericUpDown487.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label278
        '
        Me.Label278.AutoSize = True
        Me.Label278.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label278.Location = New System.Drawing.Point(544, 119)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New System.Drawing.Size(16, 13)
        Me.Label278.TabIndex = 143
        Me.Label278.Text = "%"
        '
        'NumericUpDown488
        '
        Me.NumericUpDown488.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown488.Location = New System.Drawing.Point(84, 117)
        Me.NumericUpDown488.Name = "NumericUpDown488"
        Me.NumericUpDown488.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown488.TabIndex = 144
        Me.NumericUpDown488.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown489
        '
        Me.NumericUpDown489.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown489.Location = New System.Drawing.Point(483, 91)
        Me.NumericUpDown489.Name = "NumericUpDown489"
        Me.NumericUpDown489.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown489.TabIndex = 142
        Me.NumericUpDown489.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown489.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown490
        '
        Me.NumericUpDown490.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown490.Location = New System.Drawing.Point(426, 91)
        Me.NumericUpDown490.Name = "NumericUpDown490"
        Me.NumericUpDown490.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown490.TabIndex = 141
        Me.NumericUpDown490.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown490.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown491
        '
        Me.NumericUpDown491.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown491.Location = New System.Drawing.Point(369, 91)
        Me.NumericUpDown491.Name = "NumericUpDown491"
        Me.NumericUpDown491.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown491.TabIndex = 140
        Me.NumericUpDown491.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown491.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown492
        '
        Me.NumericUpDown492.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown492.Location = New System.Drawing.Point(312, 91)
        Me.NumericUpDown492.Name = "NumericUpDown492"
        Me.NumericUpDown492.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown492.TabIndex = 139
        Me.NumericUpDown492.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown493
        '
        Me.NumericUpDown493.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown493.Location = New System.Drawing.Point(255, 91)
        Me.NumericUpDown493.Name = "NumericUpDown493"
        Me.NumericUpDown493.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown493.TabIndex = 138
        Me.NumericUpDown493.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown494
        '
        Me.NumericUpDown494.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown494.Location = New System.Drawing.Point(198, 91)
        Me.NumericUpDown494.Name = "NumericUpDown494"
        Me.NumericUpDown494.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown494.TabIndex = 137
        Me.NumericUpDown494.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown495
        '
        Me.NumericUpDown495.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown495.Location = New System.Drawing.Point(141, 91)
        Me.NumericUpDown495.Name = "NumericUpDown495"
        Me.NumericUpDown495.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown495.TabIndex = 136
        Me.NumericUpDown495.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label279
        '
        Me.Label279.AutoSize = True
        Me.Label279.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label279.Location = New System.Drawing.Point(544, 93)
        Me.Label279.Name = "Label279"
        Me.Label279.Size = New System.Drawing.Size(16, 13)
        Me.Label279.TabIndex = 134
        Me.Label279.Text = "%"
        '
        'NumericUpDown496
        '
        Me.NumericUpDown496.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown496.Location = New System.Drawing.Point(84, 91)
        Me.NumericUpDown496.Name = "NumericUpDown496"
        Me.NumericUpDown496.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown496.TabIndex = 135
        Me.NumericUpDown496.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown497
        '
        Me.NumericUpDown497.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown497.Location = New System.Drawing.Point(483, 65)
        Me.NumericUpDown497.Name = "NumericUpDown497"
        Me.NumericUpDown497.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown497.TabIndex = 133
        Me.NumericUpDown497.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown497.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown498
        '
        Me.NumericUpDown498.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown498.Location = New System.Drawing.Point(426, 65)
        Me.NumericUpDown498.Name = "NumericUpDown498"
        Me.NumericUpDown498.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown498.TabIndex = 132
        Me.NumericUpDown498.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown498.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown499
        '
        Me.NumericUpDown499.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown499.Location = New System.Drawing.Point(369, 65)
        Me.NumericUpDown499.Name = "NumericUpDown499"
        Me.NumericUpDown499.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown499.TabIndex = 131
        Me.NumericUpDown499.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown499.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown500
        '
        Me.NumericUpDown500.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown500.Location = New System.Drawing.Point(312, 65)
        Me.NumericUpDown500.Name = "NumericUpDown500"
        Me.NumericUpDown500.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown500.TabIndex = 130
        Me.NumericUpDown500.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown501
        '
        Me.NumericUpDown501.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown501.Location = New System.Drawing.Point(255, 65)
        Me.NumericUpDown501.Name = "NumericUpDown501"
        Me.NumericUpDown501.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown501.TabIndex = 129
        Me.NumericUpDown501.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown502
        '
        Me.NumericUpDown502.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown502.Location = New System.Drawing.Point(198, 65)
        Me.NumericUpDown502.Name = "NumericUpDown502"
        Me.NumericUpDown502.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown502.TabIndex = 128
        Me.NumericUpDown502.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown503
        '
        Me.NumericUpDown503.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown503.Location = New System.Drawing.Point(141, 65)
        Me.NumericUpDown503.Name = "NumericUpDown503"
        Me.NumericUpDown503.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown503.TabIndex = 127
        Me.NumericUpDown503.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown504
        '
        Me.NumericUpDown504.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown504.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown504.Location = New System.Drawing.Point(369, 39)
        Me.NumericUpDown504.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown504.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown504.Name = "NumericUpDown504"
        Me.NumericUpDown504.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown504.TabIndex = 111
        Me.NumericUpDown504.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown504.Value = New Decimal(New Integer() {7000, 0, 0, 0})
        '
        'Label280
        '
        Me.Label280.AutoSize = True
        Me.Label280.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label280.Location = New System.Drawing.Point(544, 41)
        Me.Label280.Name = "Label280"
        Me.Label280.Size = New System.Drawing.Size(34, 13)
        Me.Label280.TabIndex = 104
        Me.Label280.Text = "RPM"
        '
        'Label281
        '
        Me.Label281.AutoSize = True
        Me.Label281.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label281.Location = New System.Drawing.Point(544, 67)
        Me.Label281.Name = "Label281"
        Me.Label281.Size = New System.Drawing.Size(16, 13)
        Me.Label281.TabIndex = 105
        Me.Label281.Text = "%"
        '
        'NumericUpDown505
        '
        Me.NumericUpDown505.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown505.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown505.Location = New System.Drawing.Point(84, 39)
        Me.NumericUpDown505.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown505.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown505.Name = "NumericUpDown505"
        Me.NumericUpDown505.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown505.TabIndex = 106
        Me.NumericUpDown505.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown505.Value = New Decimal(New Integer() {500, 0, 0, 0})
        '
        'NumericUpDown506
        '
        Me.NumericUpDown506.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown506.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown506.Location = New System.Drawing.Point(141, 39)
        Me.NumericUpDown506.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown506.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown506.Name = "NumericUpDown506"
        Me.NumericUpDown506.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown506.TabIndex = 107
        Me.NumericUpDown506.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown506.Value = New Decimal(New Integer() {1500, 0, 0, 0})
        '
        'NumericUpDown507
        '
        Me.NumericUpDown507.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown507.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown507.Location = New System.Drawing.Point(198, 39)
        Me.NumericUpDown507.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown507.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown507.Name = "NumericUpDown507"
        Me.NumericUpDown507.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown507.TabIndex = 108
        Me.NumericUpDown507.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown507.Value = New Decimal(New Integer() {3000, 0, 0, 0})
        '
        'NumericUpDown508
        '
        Me.NumericUpDown508.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown508.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown508.Location = New System.Drawing.Point(255, 39)
        Me.NumericUpDown508.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown508.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown508.Name = "NumericUpDown508"
        Me.NumericUpDown508.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown508.TabIndex = 109
        Me.NumericUpDown508.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown508.Value = New Decimal(New Integer() {4000, 0, 0, 0})
        '
        'NumericUpDown509
        '
        Me.NumericUpDown509.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown509.Location = New System.Drawing.Point(84, 65)
        Me.NumericUpDown509.Name = "NumericUpDown509"
        Me.NumericUpDown509.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown509.TabIndex = 126
        Me.NumericUpDown509.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown510
        '
        Me.NumericUpDown510.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown510.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown510.Location = New System.Drawing.Point(312, 39)
        Me.NumericUpDown510.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown510.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown510.Name = "NumericUpDown510"
        Me.NumericUpDown510.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown510.TabIndex = 110
        Me.NumericUpDown510.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown510.Value = New Decimal(New Integer() {5000, 0, 0, 0})
        '
        'NumericUpDown511
        '
        Me.NumericUpDown511.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown511.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown511.Location = New System.Drawing.Point(426, 39)
        Me.NumericUpDown511.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown511.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown511.Name = "NumericUpDown511"
        Me.NumericUpDown511.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown511.TabIndex = 112
        Me.NumericUpDown511.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown511.Value = New Decimal(New Integer() {8000, 0, 0, 0})
        '
        'NumericUpDown512
        '
        Me.NumericUpDown512.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown512.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown512.Location = New System.Drawing.Point(483, 39)
        Me.NumericUpDown512.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown512.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown512.Name = "NumericUpDown512"
        Me.NumericUpDown512.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown512.TabIndex = 113
        Me.NumericUpDown512.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown512.Value = New Decimal(New Integer() {9000, 0, 0, 0})
        '
        'Label282
        '
        Me.Label282.AutoSize = True
        Me.Label282.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label282.Location = New System.Drawing.Point(508, 23)
        Me.Label282.Name = "Label282"
        Me.Label282.Size = New System.Drawing.Size(40, 13)
        Me.Label282.TabIndex = 123
        Me.Label282.Text = "Point 8"
        '
        'Label283
        '
        Me.Label283.AutoSize = True
        Me.Label283.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label283.Location = New System.Drawing.Point(447, 23)
        Me.Label283.Name = "Label283"
        Me.Label283.Size = New System.Drawing.Size(40, 13)
        Me.Label283.TabIndex = 122
        Me.Label283.Text = "Point 7"
        '
        'Label284
        '
        Me.Label284.AutoSize = True
        Me.Label284.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label284.Location = New System.Drawing.Point(386, 23)
        Me.Label284.Name = "Label284"
        Me.Label284.Size = New System.Drawing.Size(40, 13)
        Me.Label284.TabIndex = 121
        Me.Label284.Text = "Point 6"
        '
        'Label285
        '
        Me.Label285.AutoSize = True
        Me.Label285.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label285.Location = New System.Drawing.Point(81, 23)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New System.Drawing.Size(40, 13)
        Me.Label285.TabIndex = 116
        Me.Label285.Text = "Point 1"
        '
        'Label286
        '
        Me.Label286.AutoSize = True
        Me.Label286.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label286.Location = New System.Drawing.Point(325, 23)
        Me.Label286.Name = "Label286"
        Me.Label286.Size = New System.Drawing.Size(40, 13)
        Me.Label286.TabIndex = 120
        Me.Label286.Text = "Point 5"
        '
        'Label287
        '
        Me.Label287.AutoSize = True
        Me.Label287.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label287.Location = New System.Drawing.Point(142, 23)
        Me.Label287.Name = "Label287"
        Me.Label287.Size = New System.Drawing.Size(40, 13)
        Me.Label287.TabIndex = 117
        Me.Label287.Text = "Point 2"
        '
        'Label288
        '
        Me.Label288.AutoSize = True
        Me.Label288.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label288.Location = New System.Drawing.Point(264, 23)
        Me.Label288.Name = "Label288"
        Me.Label288.Size = New System.Drawing.Size(40, 13)
        Me.Label288.TabIndex = 119
        Me.Label288.Text = "Point 4"
        '
        'Label289
        '
        Me.Label289.AutoSize = True
        Me.Label289.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label289.Location = New System.Drawing.Point(203, 23)
        Me.Label289.Name = "Label289"
        Me.Label289.Size = New System.Drawing.Size(40, 13)
        Me.Label289.TabIndex = 118
        Me.Label289.Text = "Point 3"
        '
        'GroupBox23
        '
        Me.GroupBox23.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GroupBox23.Controls.Add(Me.Label290)
        Me.GroupBox23.Controls.Add(Me.Label291)
        Me.GroupBox23.Controls.Add(Me.Label292)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown513)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown514)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown515)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown516)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown517)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown518)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown519)
        Me.GroupBox23.Controls.Add(Me.Label293)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown520)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown521)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown522)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown523)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown524)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown525)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown526)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown527)
        Me.GroupBox23.Controls.Add(Me.Label294)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown528)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown529)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown530)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown531)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown532)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown533)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown534)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown535)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown536)
        Me.GroupBox23.Controls.Add(Me.Label295)
        Me.GroupBox23.Controls.Add(Me.Label296)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown537)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown538)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown539)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown540)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown541)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown542)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown543)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown544)
        Me.GroupBox23.Controls.Add(Me.Label297)
        Me.GroupBox23.Controls.Add(Me.Label298)
        Me.GroupBox23.Controls.Add(Me.Label299)
        Me.GroupBox23.Controls.Add(Me.Label300)
        Me.GroupBox23.Controls.Add(Me.Label301)
        Me.GroupBox23.Controls.Add(Me.Label302)
        Me.GroupBox23.Controls.Add(Me.Label303)
        Me.GroupBox23.Controls.Add(Me.Label304)
        Me.GroupBox23.Location = New System.Drawing.Point(6, 387)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(584, 156)
        Me.GroupBox23.TabIndex = 155
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "Gear Group 3"
        '
        'Label290
        '
        Me.Label290.AutoSize = True
        Me.Label290.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label290.Location = New System.Drawing.Point(6, 119)
        Me.Label290.Name = "Label290"
        Me.Label290.Size = New System.Drawing.Size(72, 13)
        Me.Label290.TabIndex = 154
        Me.Label290.Text = "TPS 67-100%"
        '
        'Label291
        '
        Me.Label291.AutoSize = True
        Me.Label291.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label291.Location = New System.Drawing.Point(6, 93)
        Me.Label291.Name = "Label291"
        Me.Label291.Size = New System.Drawing.Size(66, 13)
        Me.Label291.TabIndex = 153
        Me.Label291.Text = "TPS 34-66%"
        '
        'Label292
        '
        Me.Label292.AutoSize = True
        Me.Label292.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label292.Location = New System.Drawing.Point(6, 67)
        Me.Label292.Name = "Label292"
        Me.Label292.Size = New System.Drawing.Size(60, 13)
        Me.Label292.TabIndex = 152
        Me.Label292.Text = "TPS 0-33%"
        '
        'NumericUpDown513
        '
        Me.NumericUpDown513.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown513.Location = New System.Drawing.Point(483, 117)
        Me.NumericUpDown513.Name = "NumericUpDown513"
        Me.NumericUpDown513.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown513.TabIndex = 151
        Me.NumericUpDown513.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown513.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown514
        '
        Me.NumericUpDown514.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown514.Location = New System.Drawing.Point(426, 117)
        Me.NumericUpDown514.Name = "NumericUpDown514"
        Me.NumericUpDown514.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown514.TabIndex = 150
        Me.NumericUpDown514.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown514.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown515
        '
        Me.NumericUpDown515.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown515.Location = New System.Drawing.Point(369, 117)
        Me.NumericUpDown515.Name = "NumericUpDown515"
        Me.NumericUpDown515.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown515.TabIndex = 149
        Me.NumericUpDown515.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown515.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown516
        '
        Me.NumericUpDown516.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown516.Location = New System.Drawing.Point(312, 117)
        Me.NumericUpDown516.Name = "NumericUpDown516"
        Me.NumericUpDown516.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown516.TabIndex = 148
        Me.NumericUpDown516.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown517
        '
        Me.NumericUpDown517.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown517.Location = New System.Drawing.Point(255, 117)
        Me.NumericUpDown517.Name = "NumericUpDown517"
        Me.NumericUpDown517.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown517.TabIndex = 147
        Me.NumericUpDown517.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown518
        '
        Me.NumericUpDown518.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown518.Location = New System.Drawing.Point(198, 117)
        Me.NumericUpDown518.Name = "NumericUpDown518"
        Me.NumericUpDown518.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown518.TabIndex = 146
        Me.NumericUpDown518.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown519
        '
        Me.NumericUpDown519.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown519.Location = New System.Drawing.Point(141, 117)
        Me.NumericUpDown519.Name = "NumericUpDown519"
        Me.NumericUpDown519.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown519.TabIndex = 145
        Me.NumericUpDown519.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label293
        '
        Me.Label293.AutoSize = True
        Me.Label293.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label293.Location = New System.Drawing.Point(544, 119)
        Me.Label293.Name = "Label293"
        Me.Label293.Size = New System.Drawing.Size(16, 13)
        Me.Label293.TabIndex = 143
        Me.Label293.Text = "%"
        '
        'NumericUpDown520
        '
        Me.NumericUpDown520.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown520.Location = New System.Drawing.Point(84, 117)
        Me.NumericUpDown520.Name = "NumericUpDown520"
        Me.NumericUpDown520.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown520.TabIndex = 144
        Me.NumericUpDown520.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown521
        '
        Me.NumericUpDown521.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown521.Location = New System.Drawing.Point(483, 91)
        Me.NumericUpDown521.Name = "NumericUpDown521"
        Me.NumericUpDown521.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown521.TabIndex = 142
        Me.NumericUpDown521.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown521.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown522
        '
        Me.NumericUpDown522.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown522.Location = New System.Drawing.Point(426, 91)
        Me.NumericUpDown522.Name = "NumericUpDown522"
        Me.NumericUpDown522.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown522.TabIndex = 141
        Me.NumericUpDown522.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown522.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown523
        '
        Me.NumericUpDown523.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown523.Location = New System.Drawing.Point(369, 91)
        Me.NumericUpDown523.Name = "NumericUpDown523"
        Me.NumericUpDown523.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown523.TabIndex = 140
        Me.NumericUpDown523.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown523.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown524
        '
        Me.NumericUpDown524.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown524.Location = New System.Drawing.Point(312, 91)
        Me.NumericUpDown524.Name = "NumericUpDown524"
        Me.NumericUpDown524.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown524.TabIndex = 139
        Me.NumericUpDown524.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown525
        '
        Me.NumericUpDown525.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown525.Location = New System.Drawing.Point(255, 91)
        Me.NumericUpDown525.Name = "NumericUpDown525"
        Me.NumericUpDown525.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown525.TabIndex = 138
        Me.NumericUpDown525.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown526
        '
        Me.NumericUpDown526.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown526.Location = New System.Drawing.Point(198, 91)
        Me.NumericUpDown526.Name = "NumericUpDown526"
        Me.NumericUpDown526.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown526.TabIndex = 137
        Me.NumericUpDown526.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown527
        '
        Me.NumericUpDown527.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown527.Location = New System.Drawing.Point(141, 91)
        Me.NumericUpDown527.Name = "NumericUpDown527"
        Me.NumericUpDown527.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown527.TabIndex = 136
        Me.NumericUpDown527.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label294
        '
        Me.Label294.AutoSize = True
        Me.Label294.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label294.Location = New System.Drawing.Point(544, 93)
        Me.Label294.Name = "Label294"
        Me.Label294.Size = New System.Drawing.Size(16, 13)
        Me.Label294.TabIndex = 134
        Me.Label294.Text = "%"
        '
        'NumericUpDown528
        '
        Me.NumericUpDown528.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown528.Location = New System.Drawing.Point(84, 91)
        Me.NumericUpDown528.Name = "NumericUpDown528"
        Me.NumericUpDown528.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown528.TabIndex = 135
        Me.NumericUpDown528.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown529
        '
        Me.NumericUpDown529.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown529.Location = New System.Drawing.Point(483, 65)
        Me.NumericUpDown529.Name = "NumericUpDown529"
        Me.NumericUpDown529.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown529.TabIndex = 133
        Me.NumericUpDown529.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown529.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown530
        '
        Me.NumericUpDown530.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown530.Location = New System.Drawing.Point(426, 65)
        Me.NumericUpDown530.Name = "NumericUpDown530"
        Me.NumericUpDown530.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown530.TabIndex = 132
        Me.NumericUpDown530.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown530.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown531
        '
        Me.NumericUpDown531.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown531.Location = New System.Drawing.Point(369, 65)
        Me.NumericUpDown531.Name = "NumericUpDown531"
        Me.NumericUpDown531.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown531.TabIndex = 131
        Me.NumericUpDown531.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown531.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown532
        '
        Me.NumericUpDown532.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown532.Location = New System.Drawing.Point(312, 65)
        Me.NumericUpDown532.Name = "NumericUpDown532"
        Me.NumericUpDown532.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown532.TabIndex = 130
        Me.NumericUpDown532.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown533
        '
        Me.NumericUpDown533.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown533.Location = New System.Drawing.Point(255, 65)
        Me.NumericUpDown533.Name = "NumericUpDown533"
        Me.NumericUpDown533.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown533.TabIndex = 129
        Me.NumericUpDown533.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown534
        '
        Me.NumericUpDown534.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown534.Location = New System.Drawing.Point(198, 65)
        Me.NumericUpDown534.Name = "NumericUpDown534"
        Me.NumericUpDown534.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown534.TabIndex = 128
        Me.NumericUpDown534.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown535
        '
        Me.NumericUpDown535.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown535.Location = New System.Drawing.Point(141, 65)
        Me.NumericUpDown535.Name = "NumericUpDown535"
        Me.NumericUpDown535.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown535.TabIndex = 127
        Me.NumericUpDown535.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown536
        '
        Me.NumericUpDown536.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown536.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown536.Location = New System.Drawing.Point(369, 39)
        Me.NumericUpDown536.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown536.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown536.Name = "NumericUpDown536"
        Me.NumericUpDown536.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown536.TabIndex = 111
        Me.NumericUpDown536.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown536.Value = New Decimal(New Integer() {7000, 0, 0, 0})
        '
        'Label295
        '
        Me.Label295.AutoSize = True
        Me.Label295.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label295.Location = New System.Drawing.Point(544, 41)
        Me.Label295.Name = "Label295"
        Me.Label295.Size = New System.Drawing.Size(34, 13)
        Me.Label295.TabIndex = 104
        Me.Label295.Text = "RPM"
        '
        'Label296
        '
        Me.Label296.AutoSize = True
        Me.Label296.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label296.Location = New System.Drawing.Point(544, 67)
        Me.Label296.Name = "Label296"
        Me.Label296.Size = New System.Drawing.Size(16, 13)
        Me.Label296.TabIndex = 105
        Me.Label296.Text = "%"
        '
        'NumericUpDown537
        '
        Me.NumericUpDown537.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown537.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown537.Location = New System.Drawing.Point(84, 39)
        Me.NumericUpDown537.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown537.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown537.Name = "NumericUpDown537"
        Me.NumericUpDown537.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown537.TabIndex = 106
        Me.NumericUpDown537.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown537.Value = New Decimal(New Integer() {500, 0, 0, 0})
        '
        'NumericUpDown538
        '
        Me.NumericUpDown538.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown538.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown538.Location = New System.Drawing.Point(141, 39)
        Me.NumericUpDown538.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown538.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown538.Name = "NumericUpDown538"
        Me.NumericUpDown538.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown538.TabIndex = 107
        Me.NumericUpDown538.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown538.Value = New Decimal(New Integer() {1500, 0, 0, 0})
        '
        'NumericUpDown539
        '
        Me.NumericUpDown539.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown539.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown539.Location = New System.Drawing.Point(198, 39)
        Me.NumericUpDown539.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown539.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown539.Name = "NumericUpDown539"
        Me.NumericUpDown539.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown539.TabIndex = 108
        Me.NumericUpDown539.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown539.Value = New Decimal(New Integer() {3000, 0, 0, 0})
        '
        'NumericUpDown540
        '
        Me.NumericUpDown540.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown540.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown540.Location = New System.Drawing.Point(255, 39)
        Me.NumericUpDown540.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown540.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown540.Name = "NumericUpDown540"
        Me.NumericUpDown540.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown540.TabIndex = 109
        Me.NumericUpDown540.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown540.Value = New Decimal(New Integer() {4000, 0, 0, 0})
        '
        'NumericUpDown541
        '
        Me.NumericUpDown541.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown541.Location = New System.Drawing.Point(84, 65)
        Me.NumericUpDown541.Name = "NumericUpDown541"
        Me.NumericUpDown541.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown541.TabIndex = 126
        Me.NumericUpDown541.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown542
        '
        Me.NumericUpDown542.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown542.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown542.Location = New System.Drawing.Point(312, 39)
        Me.NumericUpDown542.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown542.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown542.Name = "NumericUpDown542"
        Me.NumericUpDown542.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown542.TabIndex = 110
        Me.NumericUpDown542.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown542.Value = New Decimal(New Integer() {5000, 0, 0, 0})
        '
        'NumericUpDown543
        '
        Me.NumericUpDown543.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown543.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown543.Location = New System.Drawing.Point(426, 39)
        Me.NumericUpDown543.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown543.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown543.Name = "NumericUpDown543"
        Me.NumericUpDown543.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown543.TabIndex = 112
        Me.NumericUpDown543.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown543.Value = New Decimal(New Integer() {8000, 0, 0, 0})
        '
        'NumericUpDown544
        '
        Me.NumericUpDown544.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown544.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown544.Location = New System.Drawing.Point(483, 39)
        Me.NumericUpDown544.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown544.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown544.Name = "NumericUpDown544"
        Me.NumericUpDown544.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown544.TabIndex = 113
        Me.NumericUpDown544.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown544.Value = New Decimal(New Integer() {9000, 0, 0, 0})
        '
        'Label297
        '
        Me.Label297.AutoSize = True
        Me.Label297.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label297.Location = New System.Drawing.Point(508, 23)
        Me.Label297.Name = "Label297"
        Me.Label297.Size = New System.Drawing.Size(40, 13)
        Me.Label297.TabIndex = 123
        Me.Label297.Text = "Point 8"
        '
        'Label298
        '
        Me.Label298.AutoSize = True
        Me.Label298.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label298.Location = New System.Drawing.Point(447, 23)
        Me.Label298.Name = "Label298"
        Me.Label298.Size = New System.Drawing.Size(40, 13)
        Me.Label298.TabIndex = 122
        Me.Label298.Text = "Point 7"
        '
        'Label299
        '
        Me.Label299.AutoSize = True
        Me.Label299.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label299.Location = New System.Drawing.Point(386, 23)
        Me.Label299.Name = "Label299"
        Me.Label299.Size = New System.Drawing.Size(40, 13)
        Me.Label299.TabIndex = 121
        Me.Label299.Text = "Point 6"
        '
        'Label300
        '
        Me.Label300.AutoSize = True
        Me.Label300.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label300.Location = New System.Drawing.Point(81, 23)
        Me.Label300.Name = "Label300"
        Me.Label300.Size = New System.Drawing.Size(40, 13)
        Me.Label300.TabIndex = 116
        Me.Label300.Text = "Point 1"
        '
        'Label301
        '
        Me.Label301.AutoSize = True
        Me.Label301.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label301.Location = New System.Drawing.Point(325, 23)
        Me.Label301.Name = "Label301"
        Me.Label301.Size = New System.Drawing.Size(40, 13)
        Me.Label301.TabIndex = 120
        Me.Label301.Text = "Point 5"
        '
        'Label302
        '
        Me.Label302.AutoSize = True
        Me.Label302.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label302.Location = New System.Drawing.Point(142, 23)
        Me.Label302.Name = "Label302"
        Me.Label302.Size = New System.Drawing.Size(40, 13)
        Me.Label302.TabIndex = 117
        Me.Label302.Text = "Point 2"
        '
        'Label303
        '
        Me.Label303.AutoSize = True
        Me.Label303.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label303.Location = New System.Drawing.Point(264, 23)
        Me.Label303.Name = "Label303"
        Me.Label303.Size = New System.Drawing.Size(40, 13)
        Me.Label303.TabIndex = 119
        Me.Label303.Text = "Point 4"
        '
        'Label304
        '
        Me.Label304.AutoSize = True
        Me.Label304.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label304.Location = New System.Drawing.Point(203, 23)
        Me.Label304.Name = "Label304"
        Me.Label304.Size = New System.Drawing.Size(40, 13)
        Me.Label304.TabIndex = 118
        Me.Label304.Text = "Point 3"
        '
        'GroupBox24
        '
        Me.GroupBox24.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GroupBox24.Controls.Add(Me.Label305)
        Me.GroupBox24.Controls.Add(Me.Label306)
        Me.GroupBox24.Controls.Add(Me.Label307)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown545)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown546)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown547)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown548)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown549)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown550)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown551)
        Me.GroupBox24.Controls.Add(Me.Label308)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown552)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown553)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown554)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown555)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown556)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown557)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown558)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown559)
        Me.GroupBox24.Controls.Add(Me.Label309)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown560)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown561)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown562)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown563)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown564)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown565)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown566)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown567)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown568)
        Me.GroupBox24.Controls.Add(Me.Label310)
        Me.GroupBox24.Controls.Add(Me.Label311)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown569)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown570)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown571)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown572)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown573)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown574)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown575)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown576)
        Me.GroupBox24.Controls.Add(Me.Label312)
        Me.GroupBox24.Controls.Add(Me.Label313)
        Me.GroupBox24.Controls.Add(Me.Label314)
        Me.GroupBox24.Controls.Add(Me.Label315)
        Me.GroupBox24.Controls.Add(Me.Label316)
        Me.GroupBox24.Controls.Add(Me.Label317)
        Me.GroupBox24.Controls.Add(Me.Label318)
        Me.GroupBox24.Controls.Add(Me.Label319)
        Me.GroupBox24.Location = New System.Drawing.Point(6, 63)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(584, 156)
        Me.GroupBox24.TabIndex = 50
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "Gear Group 1"
        '
        'Label305
        '
        Me.Label305.AutoSize = True
        Me.Label305.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label305.Location = New System.Drawing.Point(6, 119)
        Me.Label305.Name = "Label305"
        Me.Label305.Size = New System.Drawing.Size(72, 13)
        Me.Label305.TabIndex = 154
        Me.Label305.Text = "TPS 67-100%"
        '
        'Label306
        '
        Me.Label306.AutoSize = True
        Me.Label306.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label306.Location = New System.Drawing.Point(6, 93)
        Me.Label306.Name = "Label306"
        Me.Label306.Size = New System.Drawing.Size(66, 13)
        Me.Label306.TabIndex = 153
        Me.Label306.Text = "TPS 34-66%"
        '
        'Label307
        '
        Me.Label307.AutoSize = True
        Me.Label307.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label307.Location = New System.Drawing.Point(6, 67)
        Me.Label307.Name = "Label307"
        Me.Label307.Size = New System.Drawing.Size(60, 13)
        Me.Label307.TabIndex = 152
        Me.Label307.Text = "TPS 0-33%"
        '
        'NumericUpDown545
        '
        Me.NumericUpDown545.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown545.Location = New System.Drawing.Point(483, 117)
        Me.NumericUpDown545.Name = "NumericUpDown545"
        Me.NumericUpDown545.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown545.TabIndex = 151
        Me.NumericUpDown545.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown545.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown546
        '
        Me.NumericUpDown546.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown546.Location = New System.Drawing.Point(426, 117)
        Me.NumericUpDown546.Name = "NumericUpDown546"
        Me.NumericUpDown546.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown546.TabIndex = 150
        Me.NumericUpDown546.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown546.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown547
        '
        Me.NumericUpDown547.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown547.Location = New System.Drawing.Point(369, 117)
        Me.NumericUpDown547.Name = "NumericUpDown547"
        Me.NumericUpDown547.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown547.TabIndex = 149
        Me.NumericUpDown547.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown547.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown548
        '
        Me.NumericUpDown548.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown548.Location = New System.Drawing.Point(312, 117)
        Me.NumericUpDown548.Name = "NumericUpDown548"
        Me.NumericUpDown548.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown548.TabIndex = 148
        Me.NumericUpDown548.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown549
        '
        Me.NumericUpDown549.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown549.Location = New System.Drawing.Point(255, 117)
        Me.NumericUpDown549.Name = "NumericUpDown549"
        Me.NumericUpDown549.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown549.TabIndex = 147
        Me.NumericUpDown549.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown550
        '
        Me.NumericUpDown550.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown550.Location = New System.Drawing.Point(198, 117)
        Me.NumericUpDown550.Name = "NumericUpDown550"
        Me.NumericUpDown550.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown550.TabIndex = 146
        Me.NumericUpDown550.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown551
        '
        Me.NumericUpDown551.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown551.Location = New System.Drawing.Point(141, 117)
        Me.NumericUpDown551.Name = "NumericUpDown551"
        Me.NumericUpDown551.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown551.TabIndex = 145
        Me.NumericUpDown551.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label308
        '
        Me.Label308.AutoSize = True
        Me.Label308.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label308.Location = New System.Drawing.Point(544, 119)
        Me.Label308.Name = "Label308"
        Me.Label308.Size = New System.Drawing.Size(16, 13)
        Me.Label308.TabIndex = 143
        Me.Label308.Text = "%"
        '
        'NumericUpDown552
        '
        Me.NumericUpDown552.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown552.Location = New System.Drawing.Point(84, 117)
        Me.NumericUpDown552.Name = "NumericUpDown552"
        Me.NumericUpDown552.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown552.TabIndex = 144
        Me.NumericUpDown552.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown553
        '
        Me.NumericUpDown553.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown553.Location = New System.Drawing.Point(483, 91)
        Me.NumericUpDown553.Name = "NumericUpDown553"
        Me.NumericUpDown553.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown553.TabIndex = 142
        Me.NumericUpDown553.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown553.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown554
        '
        Me.NumericUpDown554.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown554.Location = New System.Drawing.Point(426, 91)
        Me.NumericUpDown554.Name = "NumericUpDown554"
        Me.NumericUpDown554.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown554.TabIndex = 141
        Me.NumericUpDown554.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown554.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown555
        '
        Me.NumericUpDown555.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown555.Location = New System.Drawing.Point(369, 91)
        Me.NumericUpDown555.Name = "NumericUpDown555"
        Me.NumericUpDown555.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown555.TabIndex = 140
        Me.NumericUpDown555.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown555.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown556
        '
        Me.NumericUpDown556.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown556.Location = New System.Drawing.Point(312, 91)
        Me.NumericUpDown556.Name = "NumericUpDown556"
        Me.NumericUpDown556.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown556.TabIndex = 139
        Me.NumericUpDown556.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown557
        '
        Me.NumericUpDown557.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown557.Location = New System.Drawing.Point(255, 91)
        Me.NumericUpDown557.Name = "NumericUpDown557"
        Me.NumericUpDown557.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown557.TabIndex = 138
        Me.NumericUpDown557.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown558
        '
        Me.NumericUpDown558.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown558.Location = New System.Drawing.Point(198, 91)
        Me.NumericUpDown558.Name = "NumericUpDown558"
        Me.NumericUpDown558.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown558.TabIndex = 137
        Me.NumericUpDown558.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown559
        '
        Me.NumericUpDown559.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown559.Location = New System.Drawing.Point(141, 91)
        Me.NumericUpDown559.Name = "NumericUpDown559"
        Me.NumericUpDown559.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown559.TabIndex = 136
        Me.NumericUpDown559.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label309
        '
        Me.Label309.AutoSize = True
        Me.Label309.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label309.Location = New System.Drawing.Point(544, 93)
        Me.Label309.Name = "Label309"
        Me.Label309.Size = New System.Drawing.Size(16, 13)
        Me.Label309.TabIndex = 134
        Me.Label309.Text = "%"
        '
        'NumericUpDown560
        '
        Me.NumericUpDown560.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown560.Location = New System.Drawing.Point(84, 91)
        Me.NumericUpDown560.Name = "NumericUpDown560"
        Me.NumericUpDown560.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown560.TabIndex = 135
        Me.NumericUpDown560.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown561
        '
        Me.NumericUpDown561.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown561.Location = New System.Drawing.Point(483, 65)
        Me.NumericUpDown561.Name = "NumericUpDown561"
        Me.NumericUpDown561.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown561.TabIndex = 133
        Me.NumericUpDown561.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown561.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown562
        '
        Me.NumericUpDown562.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown562.Location = New System.Drawing.Point(426, 65)
        Me.NumericUpDown562.Name = "NumericUpDown562"
        Me.NumericUpDown562.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown562.TabIndex = 132
        Me.NumericUpDown562.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown562.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown563
        '
        Me.NumericUpDown563.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown563.Location = New System.Drawing.Point(369, 65)
        Me.NumericUpDown563.Name = "NumericUpDown563"
        Me.NumericUpDown563.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown563.TabIndex = 131
        Me.NumericUpDown563.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown563.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown564
        '
        Me.NumericUpDown564.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown564.Location = New System.Drawing.Point(312, 65)
        Me.NumericUpDown564.Name = "NumericUpDown564"
        Me.NumericUpDown564.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown564.TabIndex = 130
        Me.NumericUpDown564.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown565
        '
        Me.NumericUpDown565.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown565.Location = New System.Drawing.Point(255, 65)
        Me.NumericUpDown565.Name = "NumericUpDown565"
        Me.NumericUpDown565.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown565.TabIndex = 129
        Me.NumericUpDown565.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown566
        '
        Me.NumericUpDown566.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown566.Location = New System.Drawing.Point(198, 65)
        Me.NumericUpDown566.Name = "NumericUpDown566"
        Me.NumericUpDown566.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown566.TabIndex = 128
        Me.NumericUpDown566.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown567
        '
        Me.NumericUpDown567.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown567.Location = New System.Drawing.Point(141, 65)
        Me.NumericUpDown567.Name = "NumericUpDown567"
        Me.NumericUpDown567.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown567.TabIndex = 127
        Me.NumericUpDown567.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown568
        '
        Me.NumericUpDown568.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown568.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown568.Location = New System.Drawing.Point(369, 39)
        Me.NumericUpDown568.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown568.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown568.Name = "NumericUpDown568"
        Me.NumericUpDown568.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown568.TabIndex = 111
        Me.NumericUpDown568.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown568.Value = New Decimal(New Integer() {7000, 0, 0, 0})
        '
        'Label310
        '
        Me.Label310.AutoSize = True
        Me.Label310.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label310.Location = New System.Drawing.Point(544, 41)
        Me.Label310.Name = "Label310"
        Me.Label310.Size = New System.Drawing.Size(34, 13)
        Me.Label310.TabIndex = 104
        Me.Label310.Text = "RPM"
        '
        'Label311
        '
        Me.Label311.AutoSize = True
        Me.Label311.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label311.Location = New System.Drawing.Point(544, 67)
        Me.Label311.Name = "Label311"
        Me.Label311.Size = New System.Drawing.Size(16, 13)
        Me.Label311.TabIndex = 105
        Me.Label311.Text = "%"
        '
        'NumericUpDown569
        '
        Me.NumericUpDown569.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown569.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown569.Location = New System.Drawing.Point(84, 39)
        Me.NumericUpDown569.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown569.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown569.Name = "NumericUpDown569"
        Me.NumericUpDown569.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown569.TabIndex = 106
        Me.NumericUpDown569.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown569.Value = New Decimal(New Integer() {500, 0, 0, 0})
        '
        'NumericUpDown570
        '
        Me.NumericUpDown570.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown570.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown570.Location = New System.Drawing.Point(141, 39)
        Me.NumericUpDown570.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown570.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown570.Name = "NumericUpDown570"
        Me.NumericUpDown570.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown570.TabIndex = 107
        Me.NumericUpDown570.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown570.Value = New Decimal(New Integer() {1500, 0, 0, 0})
        '
        'NumericUpDown571
        '
        Me.NumericUpDown571.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown571.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown571.Location = New System.Drawing.Point(198, 39)
        Me.NumericUpDown571.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown571.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown571.Name = "NumericUpDown571"
        Me.NumericUpDown571.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown571.TabIndex = 108
        Me.NumericUpDown571.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown571.Value = New Decimal(New Integer() {3000, 0, 0, 0})
        '
        'NumericUpDown572
        '
        Me.NumericUpDown572.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown572.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown572.Location = New System.Drawing.Point(255, 39)
        Me.NumericUpDown572.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown572.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown572.Name = "NumericUpDown572"
        Me.NumericUpDown572.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown572.TabIndex = 109
        Me.NumericUpDown572.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown572.Value = New Decimal(New Integer() {4000, 0, 0, 0})
        '
        'NumericUpDown573
        '
        Me.NumericUpDown573.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown573.Location = New System.Drawing.Point(84, 65)
        Me.NumericUpDown573.Name = "NumericUpDown573"
        Me.NumericUpDown573.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown573.TabIndex = 126
        Me.NumericUpDown573.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown574
        '
        Me.NumericUpDown574.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown574.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown574.Location = New System.Drawing.Point(312, 39)
        Me.NumericUpDown574.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown574.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown574.Name = "NumericUpDown574"
        Me.NumericUpDown574.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown574.TabIndex = 110
        Me.NumericUpDown574.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown574.Value = New Decimal(New Integer() {5000, 0, 0, 0})
        '
        'NumericUpDown575
        '
        Me.NumericUpDown575.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown575.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown575.Location = New System.Drawing.Point(426, 39)
        Me.NumericUpDown575.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown575.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown575.Name = "NumericUpDown575"
        Me.NumericUpDown575.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown575.TabIndex = 112
        Me.NumericUpDown575.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown575.Value = New Decimal(New Integer() {8000, 0, 0, 0})
        '
        'NumericUpDown576
        '
        Me.NumericUpDown576.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown576.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown576.Location = New System.Drawing.Point(483, 39)
        Me.NumericUpDown576.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown576.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown576.Name = "NumericUpDown576"
        Me.NumericUpDown576.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown576.TabIndex = 113
        Me.NumericUpDown576.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown576.Value = New Decimal(New Integer() {9000, 0, 0, 0})
        '
        'Label312
        '
        Me.Label312.AutoSize = True
        Me.Label312.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label312.Location = New System.Drawing.Point(508, 23)
        Me.Label312.Name = "Label312"
        Me.Label312.Size = New System.Drawing.Size(40, 13)
        Me.Label312.TabIndex = 123
        Me.Label312.Text = "Point 8"
        '
        'Label313
        '
        Me.Label313.AutoSize = True
        Me.Label313.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label313.Location = New System.Drawing.Point(447, 23)
        Me.Label313.Name = "Label313"
        Me.Label313.Size = New System.Drawing.Size(40, 13)
        Me.Label313.TabIndex = 122
        Me.Label313.Text = "Point 7"
        '
        'Label314
        '
        Me.Label314.AutoSize = True
        Me.Label314.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label314.Location = New System.Drawing.Point(386, 23)
        Me.Label314.Name = "Label314"
        Me.Label314.Size = New System.Drawing.Size(40, 13)
        Me.Label314.TabIndex = 121
        Me.Label314.Text = "Point 6"
        '
        'Label315
        '
        Me.Label315.AutoSize = True
        Me.Label315.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label315.Location = New System.Drawing.Point(81, 23)
        Me.Label315.Name = "Label315"
        Me.Label315.Size = New System.Drawing.Size(40, 13)
        Me.Label315.TabIndex = 116
        Me.Label315.Text = "Point 1"
        '
        'Label316
        '
        Me.Label316.AutoSize = True
        Me.Label316.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label316.Location = New System.Drawing.Point(325, 23)
        Me.Label316.Name = "Label316"
        Me.Label316.Size = New System.Drawing.Size(40, 13)
        Me.Label316.TabIndex = 120
        Me.Label316.Text = "Point 5"
        '
        'Label317
        '
        Me.Label317.AutoSize = True
        Me.Label317.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label317.Location = New System.Drawing.Point(142, 23)
        Me.Label317.Name = "Label317"
        Me.Label317.Size = New System.Drawing.Size(40, 13)
        Me.Label317.TabIndex = 117
        Me.Label317.Text = "Point 2"
        '
        'Label318
        '
        Me.Label318.AutoSize = True
        Me.Label318.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label318.Location = New System.Drawing.Point(264, 23)
        Me.Label318.Name = "Label318"
        Me.Label318.Size = New System.Drawing.Size(40, 13)
        Me.Label318.TabIndex = 119
        Me.Label318.Text = "Point 4"
        '
        'Label319
        '
        Me.Label319.AutoSize = True
        Me.Label319.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label319.Location = New System.Drawing.Point(203, 23)
        Me.Label319.Name = "Label319"
        Me.Label319.Size = New System.Drawing.Size(40, 13)
        Me.Label319.TabIndex = 118
        Me.Label319.Text = "Point 3"
        '
        'Label320
        '
        Me.Label320.AutoSize = True
        Me.Label320.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label320.Location = New System.Drawing.Point(76, 30)
        Me.Label320.Name = "Label320"
        Me.Label320.Size = New System.Drawing.Size(78, 13)
        Me.Label320.TabIndex = 73
        Me.Label320.Text = "Nr. of Points"
        '
        'NumericUpDown577
        '
        Me.NumericUpDown577.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown577.Location = New System.Drawing.Point(15, 28)
        Me.NumericUpDown577.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NumericUpDown577.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDown577.Name = "NumericUpDown577"
        Me.NumericUpDown577.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown577.TabIndex = 72
        Me.NumericUpDown577.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown577.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'LabelProgramProgress
        '
        Me.LabelProgramProgress.AutoSize = True
        Me.LabelProgramProgress.Location = New System.Drawing.Point(709, 88)
        Me.LabelProgramProgress.Name = "LabelProgramProgress"
        Me.LabelProgramProgress.Size = New System.Drawing.Size(0, 13)
        Me.LabelProgramProgress.TabIndex = 55
        '
        'LabelReadProgress
        '
        Me.LabelReadProgress.AutoSize = True
        Me.LabelReadProgress.Location = New System.Drawing.Point(709, 118)
        Me.LabelReadProgress.Name = "LabelReadProgress"
        Me.LabelReadProgress.Size = New System.Drawing.Size(0, 13)
        Me.LabelReadProgress.TabIndex = 56
        '
        'ProgressBar
        '
        Me.ProgressBar.Location = New System.Drawing.Point(667, 105)
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.Size = New System.Drawing.Size(80, 10)
        Me.ProgressBar.TabIndex = 57
        Me.ProgressBar.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LabelFileName)
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox1.Location = New System.Drawing.Point(18, 27)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(219, 50)
        Me.GroupBox1.TabIndex = 58
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "File Name"
        '
        'LabelFileName
        '
        Me.LabelFileName.BackColor = System.Drawing.Color.Gainsboro
        Me.LabelFileName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelFileName.Location = New System.Drawing.Point(14, 20)
        Me.LabelFileName.Name = "LabelFileName"
        Me.LabelFileName.Size = New System.Drawing.Size(191, 20)
        Me.LabelFileName.TabIndex = 21
        Me.LabelFileName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.LabelDescription)
        Me.GroupBox7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox7.Location = New System.Drawing.Point(251, 27)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(163, 50)
        Me.GroupBox7.TabIndex = 59
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Description"
        '
        'LabelDescription
        '
        Me.LabelDescription.BackColor = System.Drawing.Color.Gainsboro
        Me.LabelDescription.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelDescription.Location = New System.Drawing.Point(14, 20)
        Me.LabelDescription.Name = "LabelDescription"
        Me.LabelDescription.Size = New System.Drawing.Size(135, 20)
        Me.LabelDescription.TabIndex = 21
        Me.LabelDescription.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Misc
        '
        Me.Misc.Controls.Add(Me.GroupBox6)
        Me.Misc.Controls.Add(Me.GroupBox9)
        Me.Misc.Location = New System.Drawing.Point(4, 22)
        Me.Misc.Name = "Misc"
        Me.Misc.Padding = New System.Windows.Forms.Padding(3)
        Me.Misc.Size = New System.Drawing.Size(724, 128)
        Me.Misc.TabIndex = 3
        Me.Misc.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.Silver
        Me.GroupBox6.Controls.Add(Me.ExupPositionVolt)
        Me.GroupBox6.Controls.Add(Me.ExupPosition)
        Me.GroupBox6.Controls.Add(Me.SwitchPosition)
        Me.GroupBox6.Controls.Add(Me.Label4)
        Me.GroupBox6.Controls.Add(Me.Label2)
        Me.GroupBox6.Controls.Add(Me.RpmDetected)
        Me.GroupBox6.Controls.Add(Me.Label6)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(415, 8)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(302, 109)
        Me.GroupBox6.TabIndex = 350
        Me.GroupBox6.TabStop = False
        '
        'ExupPositionVolt
        '
        Me.ExupPositionVolt.BackColor = System.Drawing.Color.Khaki
        Me.ExupPositionVolt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ExupPositionVolt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ExupPositionVolt.ForeColor = System.Drawing.Color.Black
        Me.ExupPositionVolt.Location = New System.Drawing.Point(125, 67)
        Me.ExupPositionVolt.Name = "ExupPositionVolt"
        Me.ExupPositionVolt.Size = New System.Drawing.Size(64, 22)
        Me.ExupPositionVolt.TabIndex = 81
        Me.ExupPositionVolt.Text = "--"
        Me.ExupPositionVolt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ExupPosition
        '
        Me.ExupPosition.BackColor = System.Drawing.Color.Khaki
        Me.ExupPosition.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ExupPosition.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ExupPosition.ForeColor = System.Drawing.Color.Black
        Me.ExupPosition.Location = New System.Drawing.Point(191, 67)
        Me.ExupPosition.Name = "ExupPosition"
        Me.ExupPosition.Size = New System.Drawing.Size(87, 22)
        Me.ExupPosition.TabIndex = 80
        Me.ExupPosition.Text = "--"
        Me.ExupPosition.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SwitchPosition
        '
        Me.SwitchPosition.BackColor = System.Drawing.Color.Khaki
        Me.SwitchPosition.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SwitchPosition.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SwitchPosition.ForeColor = System.Drawing.Color.Black
        Me.SwitchPosition.Location = New System.Drawing.Point(191, 45)
        Me.SwitchPosition.Name = "SwitchPosition"
        Me.SwitchPosition.Size = New System.Drawing.Size(87, 22)
        Me.SwitchPosition.TabIndex = 78
        Me.SwitchPosition.Text = "--"
        Me.SwitchPosition.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.Location = New System.Drawing.Point(17, 71)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(111, 16)
        Me.Label4.TabIndex = 79
        Me.Label4.Text = "EXUP position:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(17, 49)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(168, 16)
        Me.Label2.TabIndex = 77
        Me.Label2.Text = "Switch/ Button Position:"
        '
        'RpmDetected
        '
        Me.RpmDetected.BackColor = System.Drawing.Color.Khaki
        Me.RpmDetected.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RpmDetected.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RpmDetected.ForeColor = System.Drawing.Color.Black
        Me.RpmDetected.Location = New System.Drawing.Point(191, 23)
        Me.RpmDetected.Name = "RpmDetected"
        Me.RpmDetected.Size = New System.Drawing.Size(87, 22)
        Me.RpmDetected.TabIndex = 76
        Me.RpmDetected.Text = "--"
        Me.RpmDetected.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label6.Location = New System.Drawing.Point(75, 27)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(110, 16)
        Me.Label6.TabIndex = 75
        Me.Label6.Text = "RPM detected:"
        '
        'GroupBox9
        '
        Me.GroupBox9.BackColor = System.Drawing.Color.Silver
        Me.GroupBox9.Controls.Add(Me.RecallExup)
        Me.GroupBox9.Controls.Add(Me.Deviation)
        Me.GroupBox9.Controls.Add(Me.RpmDetection)
        Me.GroupBox9.Controls.Add(Me.OpenPosition)
        Me.GroupBox9.Controls.Add(Me.Label89)
        Me.GroupBox9.Controls.Add(Me.Label82)
        Me.GroupBox9.Location = New System.Drawing.Point(6, 8)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(403, 109)
        Me.GroupBox9.TabIndex = 238
        Me.GroupBox9.TabStop = False
        '
        'RecallExup
        '
        Me.RecallExup.AutoSize = True
        Me.RecallExup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RecallExup.Location = New System.Drawing.Point(230, 60)
        Me.RecallExup.Name = "RecallExup"
        Me.RecallExup.Size = New System.Drawing.Size(147, 17)
        Me.RecallExup.TabIndex = 244
        Me.RecallExup.Text = "Recall EXUP position"
        Me.RecallExup.UseVisualStyleBackColor = True
        '
        'Deviation
        '
        Me.Deviation.DecimalPlaces = 1
        Me.Deviation.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Deviation.Location = New System.Drawing.Point(16, 59)
        Me.Deviation.Maximum = New Decimal(New Integer() {4, 0, 0, 65536})
        Me.Deviation.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Deviation.Name = "Deviation"
        Me.Deviation.Size = New System.Drawing.Size(55, 20)
        Me.Deviation.TabIndex = 234
        Me.Deviation.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Deviation.Value = New Decimal(New Integer() {1, 0, 0, 65536})
        '
        'RpmDetection
        '
        Me.RpmDetection.AutoSize = True
        Me.RpmDetection.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RpmDetection.Location = New System.Drawing.Point(230, 34)
        Me.RpmDetection.Name = "RpmDetection"
        Me.RpmDetection.Size = New System.Drawing.Size(110, 17)
        Me.RpmDetection.TabIndex = 225
        Me.RpmDetection.Text = "RPM detection"
        Me.RpmDetection.UseVisualStyleBackColor = True
        '
        'OpenPosition
        '
        Me.OpenPosition.DecimalPlaces = 1
        Me.OpenPosition.Increment = New Decimal(New Integer() {2, 0, 0, 65536})
        Me.OpenPosition.Location = New System.Drawing.Point(16, 33)
        Me.OpenPosition.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.OpenPosition.Name = "OpenPosition"
        Me.OpenPosition.Size = New System.Drawing.Size(55, 20)
        Me.OpenPosition.TabIndex = 228
        Me.OpenPosition.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.OpenPosition.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label89.Location = New System.Drawing.Point(77, 61)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(96, 13)
        Me.Label89.TabIndex = 235
        Me.Label89.Text = "[V] +- Deviation"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label82.Location = New System.Drawing.Point(77, 35)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(106, 13)
        Me.Label82.TabIndex = 227
        Me.Label82.Text = "[V] Open Position"
        '
        'TabControl
        '
        Me.TabControl.Controls.Add(Me.Misc)
        Me.TabControl.Location = New System.Drawing.Point(18, 145)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.Size = New System.Drawing.Size(732, 154)
        Me.TabControl.TabIndex = 45
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(762, 316)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ProgressBar)
        Me.Controls.Add(Me.LabelReadProgress)
        Me.Controls.Add(Me.LabelProgramProgress)
        Me.Controls.Add(Me.LabelRead)
        Me.Controls.Add(Me.ButtonRead)
        Me.Controls.Add(Me.LabelProgram)
        Me.Controls.Add(Me.ButtonProgram)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.TabControl)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DalveLin PPV-MT10"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        CType(Me.NumericUpDown481, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown482, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown483, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown484, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown485, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown486, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown487, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown488, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown489, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown490, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown491, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown492, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown493, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown494, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown495, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown496, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown497, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown498, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown499, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown500, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown501, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown502, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown503, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown504, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown505, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown506, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown507, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown508, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown509, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown510, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown511, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown512, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        CType(Me.NumericUpDown513, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown514, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown515, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown516, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown517, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown518, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown519, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown520, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown521, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown522, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown523, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown524, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown525, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown526, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown527, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown528, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown529, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown530, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown531, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown532, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown533, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown534, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown535, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown536, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown537, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown538, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown539, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown540, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown541, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown542, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown543, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown544, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        CType(Me.NumericUpDown545, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown546, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown547, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown548, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown549, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown550, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown551, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown552, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown553, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown554, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown555, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown556, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown557, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown558, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown559, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown560, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown561, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown562, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown563, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown564, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown565, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown566, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown567, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown568, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown569, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown570, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown571, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown572, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown573, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown574, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown575, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown576, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown577, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.Misc.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.Deviation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OpenPosition, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PageSetupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
