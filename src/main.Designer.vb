Partial Class main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(main))
        Me.MainPanel = New DevComponents.DotNetBar.RibbonControl
        Me.RibbonPanel1 = New DevComponents.DotNetBar.RibbonPanel
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX
        Me.KeyFileText = New System.Windows.Forms.TextBox
        Me.GroupPanel4 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.ReflectionLabel5 = New DevComponents.DotNetBar.Controls.ReflectionLabel
        Me.Firstname = New System.Windows.Forms.TextBox
        Me.Lastname = New System.Windows.Forms.TextBox
        Me.ReflectionLabel6 = New DevComponents.DotNetBar.Controls.ReflectionLabel
        Me.GroupPanel3 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.EliteKey = New System.Windows.Forms.RadioButton
        Me.ProfessionalKey = New System.Windows.Forms.RadioButton
        Me.MegaKey = New System.Windows.Forms.RadioButton
        Me.NormalKey = New System.Windows.Forms.RadioButton
        Me.SuperKey = New System.Windows.Forms.RadioButton
        Me.UltimateKey = New System.Windows.Forms.RadioButton
        Me.ReflectionLabel7 = New DevComponents.DotNetBar.Controls.ReflectionLabel
        Me.ProgressBarX1 = New DevComponents.DotNetBar.Controls.ProgressBarX
        Me.USBPATH = New DevComponents.DotNetBar.Controls.ComboBoxEx
        Me.BasLockPanel = New DevComponents.DotNetBar.RibbonPanel
        Me.ReflectionLabel4 = New DevComponents.DotNetBar.Controls.ReflectionLabel
        Me.ReflectionLabel3 = New DevComponents.DotNetBar.Controls.ReflectionLabel
        Me.BasicPasswordBox3 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.BasicPasswordBox2 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.ReflectionLabel1 = New DevComponents.DotNetBar.Controls.ReflectionLabel
        Me.BasicPasswordBox = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.ProLockPanel = New DevComponents.DotNetBar.RibbonPanel
        Me.ReflectionLabel2 = New DevComponents.DotNetBar.Controls.ReflectionLabel
        Me.GroupPanel2 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.PasswordSlider2 = New DevComponents.DotNetBar.Controls.Slider
        Me.Password5 = New System.Windows.Forms.TextBox
        Me.PasswordSlider1 = New DevComponents.DotNetBar.Controls.Slider
        Me.Password4 = New System.Windows.Forms.TextBox
        Me.PasswordSlider3 = New DevComponents.DotNetBar.Controls.Slider
        Me.Password3 = New System.Windows.Forms.TextBox
        Me.PasswordSlider4 = New DevComponents.DotNetBar.Controls.Slider
        Me.Password2 = New System.Windows.Forms.TextBox
        Me.PasswordSlider5 = New DevComponents.DotNetBar.Controls.Slider
        Me.Password1 = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.PCLabel1 = New System.Windows.Forms.Label
        Me.A2 = New DevComponents.DotNetBar.ButtonX
        Me.A3 = New DevComponents.DotNetBar.ButtonX
        Me.A4 = New DevComponents.DotNetBar.ButtonX
        Me.B4 = New DevComponents.DotNetBar.ButtonX
        Me.A1 = New DevComponents.DotNetBar.ButtonX
        Me.B3 = New DevComponents.DotNetBar.ButtonX
        Me.B1 = New DevComponents.DotNetBar.ButtonX
        Me.B2 = New DevComponents.DotNetBar.ButtonX
        Me.PCLabel3 = New System.Windows.Forms.Label
        Me.C1 = New DevComponents.DotNetBar.ButtonX
        Me.PCLabel4 = New System.Windows.Forms.Label
        Me.C4 = New DevComponents.DotNetBar.ButtonX
        Me.PCLabel2 = New System.Windows.Forms.Label
        Me.C3 = New DevComponents.DotNetBar.ButtonX
        Me.PCLabelB = New System.Windows.Forms.Label
        Me.C2 = New DevComponents.DotNetBar.ButtonX
        Me.PCLabel5 = New System.Windows.Forms.Label
        Me.D1 = New DevComponents.DotNetBar.ButtonX
        Me.PCLabelE = New System.Windows.Forms.Label
        Me.PCLabelC = New System.Windows.Forms.Label
        Me.E5 = New DevComponents.DotNetBar.ButtonX
        Me.D4 = New DevComponents.DotNetBar.ButtonX
        Me.D5 = New DevComponents.DotNetBar.ButtonX
        Me.PCLabelA = New System.Windows.Forms.Label
        Me.C5 = New DevComponents.DotNetBar.ButtonX
        Me.D3 = New DevComponents.DotNetBar.ButtonX
        Me.B5 = New DevComponents.DotNetBar.ButtonX
        Me.PCLabelD = New System.Windows.Forms.Label
        Me.A5 = New DevComponents.DotNetBar.ButtonX
        Me.D2 = New DevComponents.DotNetBar.ButtonX
        Me.E2 = New DevComponents.DotNetBar.ButtonX
        Me.E1 = New DevComponents.DotNetBar.ButtonX
        Me.E3 = New DevComponents.DotNetBar.ButtonX
        Me.E4 = New DevComponents.DotNetBar.ButtonX
        Me.passwordbox = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.DisableTaskMan = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.BasicLock = New DevComponents.DotNetBar.RibbonTabItem
        Me.ProfessionalLock = New DevComponents.DotNetBar.RibbonTabItem
        Me.USBKeyLock = New DevComponents.DotNetBar.RibbonTabItem
        Me.Lockdown = New DevComponents.DotNetBar.Office2007StartButton
        Me.LabelItem1 = New DevComponents.DotNetBar.LabelItem
        Me.KeepNormalSize = New System.Windows.Forms.Timer(Me.components)
        Me.NotifyIcon = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.LockToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RestartingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.UsbLockSetter = New System.Windows.Forms.Timer(Me.components)
        Me.RibbonTabItem1 = New DevComponents.DotNetBar.RibbonTabItem
        Me.RibbonPanel2 = New DevComponents.DotNetBar.RibbonPanel
        Me.Label1 = New System.Windows.Forms.Label
        Me.MainPanel.SuspendLayout()
        Me.RibbonPanel1.SuspendLayout()
        Me.GroupPanel4.SuspendLayout()
        Me.GroupPanel3.SuspendLayout()
        Me.BasLockPanel.SuspendLayout()
        Me.ProLockPanel.SuspendLayout()
        Me.GroupPanel2.SuspendLayout()
        Me.GroupPanel1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.RibbonPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainPanel
        '
        Me.MainPanel.CaptionVisible = True
        Me.MainPanel.Controls.Add(Me.BasLockPanel)
        Me.MainPanel.Controls.Add(Me.ProLockPanel)
        Me.MainPanel.Controls.Add(Me.RibbonPanel1)
        Me.MainPanel.Controls.Add(Me.RibbonPanel2)
        Me.MainPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainPanel.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.BasicLock, Me.ProfessionalLock, Me.USBKeyLock, Me.RibbonTabItem1})
        Me.MainPanel.KeyTipsEnabled = False
        Me.MainPanel.KeyTipsFont = New System.Drawing.Font("Tahoma", 7.0!)
        Me.MainPanel.Location = New System.Drawing.Point(0, 0)
        Me.MainPanel.MdiSystemItemVisible = False
        Me.MainPanel.Name = "MainPanel"
        Me.MainPanel.Office2007ColorTable = DevComponents.DotNetBar.Rendering.eOffice2007ColorScheme.VistaGlass
        Me.MainPanel.Padding = New System.Windows.Forms.Padding(0, 0, 0, 2)
        Me.MainPanel.QuickToolbarItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.Lockdown, Me.LabelItem1})
        Me.MainPanel.Size = New System.Drawing.Size(428, 366)
        Me.MainPanel.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.MainPanel.TabGroupHeight = 14
        Me.MainPanel.TabIndex = 0
        Me.MainPanel.Text = "TabbedControls"
        '
        'RibbonPanel1
        '
        Me.RibbonPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonPanel1.Controls.Add(Me.ButtonX1)
        Me.RibbonPanel1.Controls.Add(Me.KeyFileText)
        Me.RibbonPanel1.Controls.Add(Me.GroupPanel4)
        Me.RibbonPanel1.Controls.Add(Me.GroupPanel3)
        Me.RibbonPanel1.Controls.Add(Me.ReflectionLabel7)
        Me.RibbonPanel1.Controls.Add(Me.ProgressBarX1)
        Me.RibbonPanel1.Controls.Add(Me.USBPATH)
        Me.RibbonPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RibbonPanel1.Location = New System.Drawing.Point(0, 55)
        Me.RibbonPanel1.Name = "RibbonPanel1"
        Me.RibbonPanel1.Padding = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.RibbonPanel1.Size = New System.Drawing.Size(428, 309)
        Me.RibbonPanel1.TabIndex = 3
        Me.RibbonPanel1.Visible = False
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.BackColor = System.Drawing.Color.Transparent
        Me.ButtonX1.ColorTable = CType(3, DevComponents.DotNetBar.eButtonColor)
        Me.ButtonX1.Location = New System.Drawing.Point(145, 31)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(75, 23)
        Me.ButtonX1.TabIndex = 15
        Me.ButtonX1.Text = "Reload"
        '
        'KeyFileText
        '
        Me.KeyFileText.Location = New System.Drawing.Point(18, 9)
        Me.KeyFileText.MaxLength = 999999999
        Me.KeyFileText.Multiline = True
        Me.KeyFileText.Name = "KeyFileText"
        Me.KeyFileText.Size = New System.Drawing.Size(398, 16)
        Me.KeyFileText.TabIndex = 14
        Me.KeyFileText.Visible = False
        '
        'GroupPanel4
        '
        Me.GroupPanel4.BackColor = System.Drawing.Color.Transparent
        Me.GroupPanel4.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel4.Controls.Add(Me.ReflectionLabel5)
        Me.GroupPanel4.Controls.Add(Me.Firstname)
        Me.GroupPanel4.Controls.Add(Me.Lastname)
        Me.GroupPanel4.Controls.Add(Me.ReflectionLabel6)
        Me.GroupPanel4.Location = New System.Drawing.Point(30, 60)
        Me.GroupPanel4.Name = "GroupPanel4"
        Me.GroupPanel4.Size = New System.Drawing.Size(350, 91)
        '
        '
        '
        Me.GroupPanel4.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel4.Style.BackColorGradientAngle = 90
        Me.GroupPanel4.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel4.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.GroupPanel4.Style.BorderBottomWidth = 1
        Me.GroupPanel4.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel4.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.GroupPanel4.Style.BorderLeftWidth = 1
        Me.GroupPanel4.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.GroupPanel4.Style.BorderRightWidth = 1
        Me.GroupPanel4.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.GroupPanel4.Style.BorderTopWidth = 1
        Me.GroupPanel4.Style.CornerDiameter = 4
        Me.GroupPanel4.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel4.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel4.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel4.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel4.TabIndex = 13
        Me.GroupPanel4.Text = "Personal Information"
        '
        'ReflectionLabel5
        '
        Me.ReflectionLabel5.BackColor = System.Drawing.Color.Transparent
        Me.ReflectionLabel5.Location = New System.Drawing.Point(3, 9)
        Me.ReflectionLabel5.Name = "ReflectionLabel5"
        Me.ReflectionLabel5.Size = New System.Drawing.Size(72, 24)
        Me.ReflectionLabel5.TabIndex = 6
        Me.ReflectionLabel5.Text = "<b><font size=""+2""><i>First Name</i></font></b>"
        '
        'Firstname
        '
        Me.Firstname.Location = New System.Drawing.Point(77, 13)
        Me.Firstname.Name = "Firstname"
        Me.Firstname.Size = New System.Drawing.Size(247, 20)
        Me.Firstname.TabIndex = 4
        '
        'Lastname
        '
        Me.Lastname.Location = New System.Drawing.Point(77, 41)
        Me.Lastname.Name = "Lastname"
        Me.Lastname.Size = New System.Drawing.Size(247, 20)
        Me.Lastname.TabIndex = 5
        '
        'ReflectionLabel6
        '
        Me.ReflectionLabel6.BackColor = System.Drawing.Color.Transparent
        Me.ReflectionLabel6.Location = New System.Drawing.Point(3, 38)
        Me.ReflectionLabel6.Name = "ReflectionLabel6"
        Me.ReflectionLabel6.Size = New System.Drawing.Size(72, 24)
        Me.ReflectionLabel6.TabIndex = 7
        Me.ReflectionLabel6.Text = "<b><font size=""+2""><i>Last Name</i></font></b>"
        '
        'GroupPanel3
        '
        Me.GroupPanel3.BackColor = System.Drawing.Color.Transparent
        Me.GroupPanel3.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel3.Controls.Add(Me.EliteKey)
        Me.GroupPanel3.Controls.Add(Me.ProfessionalKey)
        Me.GroupPanel3.Controls.Add(Me.MegaKey)
        Me.GroupPanel3.Controls.Add(Me.NormalKey)
        Me.GroupPanel3.Controls.Add(Me.SuperKey)
        Me.GroupPanel3.Controls.Add(Me.UltimateKey)
        Me.GroupPanel3.Location = New System.Drawing.Point(18, 155)
        Me.GroupPanel3.Name = "GroupPanel3"
        Me.GroupPanel3.Size = New System.Drawing.Size(387, 137)
        '
        '
        '
        Me.GroupPanel3.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel3.Style.BackColorGradientAngle = 90
        Me.GroupPanel3.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel3.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.GroupPanel3.Style.BorderBottomWidth = 1
        Me.GroupPanel3.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel3.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.GroupPanel3.Style.BorderLeftWidth = 1
        Me.GroupPanel3.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.GroupPanel3.Style.BorderRightWidth = 1
        Me.GroupPanel3.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.GroupPanel3.Style.BorderTopWidth = 1
        Me.GroupPanel3.Style.CornerDiameter = 4
        Me.GroupPanel3.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel3.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel3.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel3.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel3.TabIndex = 12
        Me.GroupPanel3.Text = "Security Key"
        '
        'EliteKey
        '
        Me.EliteKey.AutoSize = True
        Me.EliteKey.BackColor = System.Drawing.Color.Transparent
        Me.EliteKey.Location = New System.Drawing.Point(220, 45)
        Me.EliteKey.Name = "EliteKey"
        Me.EliteKey.Size = New System.Drawing.Size(66, 17)
        Me.EliteKey.TabIndex = 14
        Me.EliteKey.TabStop = True
        Me.EliteKey.Text = "Elite Key"
        Me.EliteKey.UseVisualStyleBackColor = False
        '
        'ProfessionalKey
        '
        Me.ProfessionalKey.AutoSize = True
        Me.ProfessionalKey.BackColor = System.Drawing.Color.Transparent
        Me.ProfessionalKey.Location = New System.Drawing.Point(220, 12)
        Me.ProfessionalKey.Name = "ProfessionalKey"
        Me.ProfessionalKey.Size = New System.Drawing.Size(103, 17)
        Me.ProfessionalKey.TabIndex = 13
        Me.ProfessionalKey.TabStop = True
        Me.ProfessionalKey.Text = "Professional Key"
        Me.ProfessionalKey.UseVisualStyleBackColor = False
        '
        'MegaKey
        '
        Me.MegaKey.AutoSize = True
        Me.MegaKey.BackColor = System.Drawing.Color.Transparent
        Me.MegaKey.Location = New System.Drawing.Point(22, 80)
        Me.MegaKey.Name = "MegaKey"
        Me.MegaKey.Size = New System.Drawing.Size(73, 17)
        Me.MegaKey.TabIndex = 12
        Me.MegaKey.TabStop = True
        Me.MegaKey.Text = "Mega Key"
        Me.MegaKey.UseVisualStyleBackColor = False
        '
        'NormalKey
        '
        Me.NormalKey.AutoSize = True
        Me.NormalKey.BackColor = System.Drawing.Color.Transparent
        Me.NormalKey.Location = New System.Drawing.Point(22, 12)
        Me.NormalKey.Name = "NormalKey"
        Me.NormalKey.Size = New System.Drawing.Size(79, 17)
        Me.NormalKey.TabIndex = 9
        Me.NormalKey.TabStop = True
        Me.NormalKey.Text = "Normal Key"
        Me.NormalKey.UseVisualStyleBackColor = False
        '
        'SuperKey
        '
        Me.SuperKey.AutoSize = True
        Me.SuperKey.BackColor = System.Drawing.Color.Transparent
        Me.SuperKey.Location = New System.Drawing.Point(22, 45)
        Me.SuperKey.Name = "SuperKey"
        Me.SuperKey.Size = New System.Drawing.Size(74, 17)
        Me.SuperKey.TabIndex = 11
        Me.SuperKey.TabStop = True
        Me.SuperKey.Text = "Super Key"
        Me.SuperKey.UseVisualStyleBackColor = False
        '
        'UltimateKey
        '
        Me.UltimateKey.AutoSize = True
        Me.UltimateKey.BackColor = System.Drawing.Color.Transparent
        Me.UltimateKey.Location = New System.Drawing.Point(220, 83)
        Me.UltimateKey.Name = "UltimateKey"
        Me.UltimateKey.Size = New System.Drawing.Size(87, 17)
        Me.UltimateKey.TabIndex = 10
        Me.UltimateKey.TabStop = True
        Me.UltimateKey.Text = "Ultimate Key "
        Me.UltimateKey.UseVisualStyleBackColor = False
        '
        'ReflectionLabel7
        '
        Me.ReflectionLabel7.BackColor = System.Drawing.Color.Transparent
        Me.ReflectionLabel7.Location = New System.Drawing.Point(7, 33)
        Me.ReflectionLabel7.Name = "ReflectionLabel7"
        Me.ReflectionLabel7.Size = New System.Drawing.Size(33, 24)
        Me.ReflectionLabel7.TabIndex = 8
        Me.ReflectionLabel7.Text = "<b><font size=""+2""><i>USB:</i></font></b>"
        '
        'ProgressBarX1
        '
        Me.ProgressBarX1.Location = New System.Drawing.Point(227, 31)
        Me.ProgressBarX1.Name = "ProgressBarX1"
        Me.ProgressBarX1.Size = New System.Drawing.Size(189, 23)
        Me.ProgressBarX1.TabIndex = 3
        Me.ProgressBarX1.Text = "Free space Left"
        Me.ProgressBarX1.TextVisible = True
        '
        'USBPATH
        '
        Me.USBPATH.DisplayMember = "Text"
        Me.USBPATH.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.USBPATH.FormattingEnabled = True
        Me.USBPATH.ItemHeight = 14
        Me.USBPATH.Location = New System.Drawing.Point(45, 32)
        Me.USBPATH.Name = "USBPATH"
        Me.USBPATH.Size = New System.Drawing.Size(95, 20)
        Me.USBPATH.TabIndex = 2
        Me.USBPATH.Text = "Select USB"
        '
        'BasLockPanel
        '
        Me.BasLockPanel.CanvasColor = System.Drawing.Color.Black
        Me.BasLockPanel.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.BasLockPanel.Controls.Add(Me.ReflectionLabel4)
        Me.BasLockPanel.Controls.Add(Me.ReflectionLabel3)
        Me.BasLockPanel.Controls.Add(Me.BasicPasswordBox3)
        Me.BasLockPanel.Controls.Add(Me.BasicPasswordBox2)
        Me.BasLockPanel.Controls.Add(Me.ReflectionLabel1)
        Me.BasLockPanel.Controls.Add(Me.BasicPasswordBox)
        Me.BasLockPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BasLockPanel.Location = New System.Drawing.Point(0, 55)
        Me.BasLockPanel.Name = "BasLockPanel"
        Me.BasLockPanel.Padding = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.BasLockPanel.Size = New System.Drawing.Size(428, 309)
        Me.BasLockPanel.TabIndex = 1
        '
        'ReflectionLabel4
        '
        Me.ReflectionLabel4.BackColor = System.Drawing.Color.Transparent
        Me.ReflectionLabel4.Location = New System.Drawing.Point(54, 186)
        Me.ReflectionLabel4.Name = "ReflectionLabel4"
        Me.ReflectionLabel4.Size = New System.Drawing.Size(84, 32)
        Me.ReflectionLabel4.TabIndex = 95
        Me.ReflectionLabel4.Text = "<font size=""+3""><font color=""darkblue""><b>3 <i>Password</i></b></font></font>"
        '
        'ReflectionLabel3
        '
        Me.ReflectionLabel3.BackColor = System.Drawing.Color.Transparent
        Me.ReflectionLabel3.Location = New System.Drawing.Point(54, 148)
        Me.ReflectionLabel3.Name = "ReflectionLabel3"
        Me.ReflectionLabel3.Size = New System.Drawing.Size(84, 32)
        Me.ReflectionLabel3.TabIndex = 94
        Me.ReflectionLabel3.Text = "<font size=""+3""><font color=""darkblue""><b>2 <i>Password</i></b></font></font>"
        '
        'BasicPasswordBox3
        '
        Me.BasicPasswordBox3.Border.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BasicPasswordBox3.Border.BackColor2 = System.Drawing.Color.CornflowerBlue
        Me.BasicPasswordBox3.Border.Class = "TextBoxBorder"
        Me.BasicPasswordBox3.Border.CornerDiameter = 4
        Me.BasicPasswordBox3.Border.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.BasicPasswordBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BasicPasswordBox3.Location = New System.Drawing.Point(144, 188)
        Me.BasicPasswordBox3.Name = "BasicPasswordBox3"
        Me.BasicPasswordBox3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(8226)
        Me.BasicPasswordBox3.Size = New System.Drawing.Size(205, 28)
        Me.BasicPasswordBox3.TabIndex = 93
        '
        'BasicPasswordBox2
        '
        Me.BasicPasswordBox2.Border.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BasicPasswordBox2.Border.BackColor2 = System.Drawing.Color.CornflowerBlue
        Me.BasicPasswordBox2.Border.Class = "TextBoxBorder"
        Me.BasicPasswordBox2.Border.CornerDiameter = 4
        Me.BasicPasswordBox2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.BasicPasswordBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BasicPasswordBox2.Location = New System.Drawing.Point(144, 150)
        Me.BasicPasswordBox2.Name = "BasicPasswordBox2"
        Me.BasicPasswordBox2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(8226)
        Me.BasicPasswordBox2.Size = New System.Drawing.Size(205, 28)
        Me.BasicPasswordBox2.TabIndex = 91
        '
        'ReflectionLabel1
        '
        Me.ReflectionLabel1.BackColor = System.Drawing.Color.Transparent
        Me.ReflectionLabel1.Location = New System.Drawing.Point(54, 112)
        Me.ReflectionLabel1.Name = "ReflectionLabel1"
        Me.ReflectionLabel1.Size = New System.Drawing.Size(84, 32)
        Me.ReflectionLabel1.TabIndex = 90
        Me.ReflectionLabel1.Text = "<font size=""+3""><font color=""darkblue""><b>1 <i>Password</i></b></font></font>"
        '
        'BasicPasswordBox
        '
        Me.BasicPasswordBox.Border.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BasicPasswordBox.Border.BackColor2 = System.Drawing.Color.CornflowerBlue
        Me.BasicPasswordBox.Border.Class = "TextBoxBorder"
        Me.BasicPasswordBox.Border.CornerDiameter = 4
        Me.BasicPasswordBox.Border.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.BasicPasswordBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BasicPasswordBox.Location = New System.Drawing.Point(144, 112)
        Me.BasicPasswordBox.Name = "BasicPasswordBox"
        Me.BasicPasswordBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(8226)
        Me.BasicPasswordBox.Size = New System.Drawing.Size(205, 28)
        Me.BasicPasswordBox.TabIndex = 82
        '
        'ProLockPanel
        '
        Me.ProLockPanel.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.ProLockPanel.Controls.Add(Me.ReflectionLabel2)
        Me.ProLockPanel.Controls.Add(Me.GroupPanel2)
        Me.ProLockPanel.Controls.Add(Me.GroupPanel1)
        Me.ProLockPanel.Controls.Add(Me.passwordbox)
        Me.ProLockPanel.Controls.Add(Me.DisableTaskMan)
        Me.ProLockPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ProLockPanel.Location = New System.Drawing.Point(0, 55)
        Me.ProLockPanel.Name = "ProLockPanel"
        Me.ProLockPanel.Padding = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.ProLockPanel.Size = New System.Drawing.Size(428, 309)
        Me.ProLockPanel.TabIndex = 2
        Me.ProLockPanel.Visible = False
        '
        'ReflectionLabel2
        '
        Me.ReflectionLabel2.BackColor = System.Drawing.Color.Transparent
        Me.ReflectionLabel2.Location = New System.Drawing.Point(8, 276)
        Me.ReflectionLabel2.Name = "ReflectionLabel2"
        Me.ReflectionLabel2.Size = New System.Drawing.Size(74, 32)
        Me.ReflectionLabel2.TabIndex = 91
        Me.ReflectionLabel2.Text = "<font size=""+3""><font color=""darkblue""><b><i>Password</i></b></font></font>"
        '
        'GroupPanel2
        '
        Me.GroupPanel2.BackColor = System.Drawing.Color.Transparent
        Me.GroupPanel2.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2000
        Me.GroupPanel2.Controls.Add(Me.PasswordSlider2)
        Me.GroupPanel2.Controls.Add(Me.Password5)
        Me.GroupPanel2.Controls.Add(Me.PasswordSlider1)
        Me.GroupPanel2.Controls.Add(Me.Password4)
        Me.GroupPanel2.Controls.Add(Me.PasswordSlider3)
        Me.GroupPanel2.Controls.Add(Me.Password3)
        Me.GroupPanel2.Controls.Add(Me.PasswordSlider4)
        Me.GroupPanel2.Controls.Add(Me.Password2)
        Me.GroupPanel2.Controls.Add(Me.PasswordSlider5)
        Me.GroupPanel2.Controls.Add(Me.Password1)
        Me.GroupPanel2.Controls.Add(Me.Label13)
        Me.GroupPanel2.Controls.Add(Me.Label14)
        Me.GroupPanel2.Controls.Add(Me.Label15)
        Me.GroupPanel2.Controls.Add(Me.Label12)
        Me.GroupPanel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.GroupPanel2.Location = New System.Drawing.Point(8, 20)
        Me.GroupPanel2.Name = "GroupPanel2"
        Me.GroupPanel2.Size = New System.Drawing.Size(163, 210)
        '
        '
        '
        Me.GroupPanel2.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel2.Style.BackColorGradientAngle = 90
        Me.GroupPanel2.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel2.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.GroupPanel2.Style.BorderBottomWidth = 1
        Me.GroupPanel2.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel2.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.GroupPanel2.Style.BorderLeftWidth = 1
        Me.GroupPanel2.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.GroupPanel2.Style.BorderRightWidth = 1
        Me.GroupPanel2.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.GroupPanel2.Style.BorderTopWidth = 1
        Me.GroupPanel2.Style.CornerDiameter = 4
        Me.GroupPanel2.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel2.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel2.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel2.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel2.TabIndex = 83
        Me.GroupPanel2.Text = "Password Volume"
        '
        'PasswordSlider2
        '
        Me.PasswordSlider2.BackColor = System.Drawing.Color.Transparent
        Me.PasswordSlider2.LabelPosition = CType(1, DevComponents.DotNetBar.eSliderLabelPosition)
        Me.PasswordSlider2.LabelVisible = False
        Me.PasswordSlider2.Location = New System.Drawing.Point(36, 1)
        Me.PasswordSlider2.Name = "PasswordSlider2"
        Me.PasswordSlider2.Size = New System.Drawing.Size(23, 144)
        Me.PasswordSlider2.SliderOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.PasswordSlider2.TabIndex = 63
        Me.PasswordSlider2.Text = "Test"
        Me.PasswordSlider2.TrackMarker = False
        Me.PasswordSlider2.Value = 0
        '
        'Password5
        '
        Me.Password5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Password5.Location = New System.Drawing.Point(123, 154)
        Me.Password5.Name = "Password5"
        Me.Password5.Size = New System.Drawing.Size(25, 20)
        Me.Password5.TabIndex = 72
        '
        'PasswordSlider1
        '
        Me.PasswordSlider1.BackColor = System.Drawing.Color.Transparent
        Me.PasswordSlider1.LabelPosition = CType(1, DevComponents.DotNetBar.eSliderLabelPosition)
        Me.PasswordSlider1.LabelVisible = False
        Me.PasswordSlider1.Location = New System.Drawing.Point(7, 1)
        Me.PasswordSlider1.Name = "PasswordSlider1"
        Me.PasswordSlider1.Size = New System.Drawing.Size(23, 144)
        Me.PasswordSlider1.SliderOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.PasswordSlider1.TabIndex = 62
        Me.PasswordSlider1.Text = "Test"
        Me.PasswordSlider1.TrackMarker = False
        Me.PasswordSlider1.Value = 0
        '
        'Password4
        '
        Me.Password4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Password4.Location = New System.Drawing.Point(94, 154)
        Me.Password4.Name = "Password4"
        Me.Password4.Size = New System.Drawing.Size(25, 20)
        Me.Password4.TabIndex = 71
        '
        'PasswordSlider3
        '
        Me.PasswordSlider3.BackColor = System.Drawing.Color.Transparent
        Me.PasswordSlider3.LabelPosition = CType(1, DevComponents.DotNetBar.eSliderLabelPosition)
        Me.PasswordSlider3.LabelVisible = False
        Me.PasswordSlider3.Location = New System.Drawing.Point(65, 1)
        Me.PasswordSlider3.Name = "PasswordSlider3"
        Me.PasswordSlider3.Size = New System.Drawing.Size(23, 144)
        Me.PasswordSlider3.SliderOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.PasswordSlider3.TabIndex = 64
        Me.PasswordSlider3.Text = "Test"
        Me.PasswordSlider3.TrackMarker = False
        Me.PasswordSlider3.Value = 0
        '
        'Password3
        '
        Me.Password3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Password3.Location = New System.Drawing.Point(65, 154)
        Me.Password3.Name = "Password3"
        Me.Password3.Size = New System.Drawing.Size(25, 20)
        Me.Password3.TabIndex = 70
        '
        'PasswordSlider4
        '
        Me.PasswordSlider4.BackColor = System.Drawing.Color.Transparent
        Me.PasswordSlider4.LabelPosition = CType(1, DevComponents.DotNetBar.eSliderLabelPosition)
        Me.PasswordSlider4.LabelVisible = False
        Me.PasswordSlider4.Location = New System.Drawing.Point(94, 1)
        Me.PasswordSlider4.Name = "PasswordSlider4"
        Me.PasswordSlider4.Size = New System.Drawing.Size(23, 144)
        Me.PasswordSlider4.SliderOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.PasswordSlider4.TabIndex = 65
        Me.PasswordSlider4.Text = "Test"
        Me.PasswordSlider4.TrackMarker = False
        Me.PasswordSlider4.Value = 0
        '
        'Password2
        '
        Me.Password2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Password2.Location = New System.Drawing.Point(36, 154)
        Me.Password2.Name = "Password2"
        Me.Password2.Size = New System.Drawing.Size(25, 20)
        Me.Password2.TabIndex = 69
        '
        'PasswordSlider5
        '
        Me.PasswordSlider5.BackColor = System.Drawing.Color.Transparent
        Me.PasswordSlider5.LabelPosition = CType(1, DevComponents.DotNetBar.eSliderLabelPosition)
        Me.PasswordSlider5.LabelVisible = False
        Me.PasswordSlider5.Location = New System.Drawing.Point(123, 1)
        Me.PasswordSlider5.Name = "PasswordSlider5"
        Me.PasswordSlider5.Size = New System.Drawing.Size(23, 144)
        Me.PasswordSlider5.SliderOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.PasswordSlider5.TabIndex = 66
        Me.PasswordSlider5.Text = "Test"
        Me.PasswordSlider5.TrackMarker = False
        Me.PasswordSlider5.Value = 0
        '
        'Password1
        '
        Me.Password1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Password1.Location = New System.Drawing.Point(7, 154)
        Me.Password1.Name = "Password1"
        Me.Password1.Size = New System.Drawing.Size(25, 20)
        Me.Password1.TabIndex = 68
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(87, 156)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(13, 16)
        Me.Label13.TabIndex = 75
        Me.Label13.Text = "-"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(58, 156)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(13, 16)
        Me.Label14.TabIndex = 76
        Me.Label14.Text = "-"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(29, 156)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(13, 16)
        Me.Label15.TabIndex = 77
        Me.Label15.Text = "-"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(116, 156)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(13, 16)
        Me.Label12.TabIndex = 74
        Me.Label12.Text = "-"
        '
        'GroupPanel1
        '
        Me.GroupPanel1.BackColor = System.Drawing.Color.Transparent
        Me.GroupPanel1.CanvasColor = System.Drawing.Color.Transparent
        Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2000
        Me.GroupPanel1.Controls.Add(Me.PCLabel1)
        Me.GroupPanel1.Controls.Add(Me.A2)
        Me.GroupPanel1.Controls.Add(Me.A3)
        Me.GroupPanel1.Controls.Add(Me.A4)
        Me.GroupPanel1.Controls.Add(Me.B4)
        Me.GroupPanel1.Controls.Add(Me.A1)
        Me.GroupPanel1.Controls.Add(Me.B3)
        Me.GroupPanel1.Controls.Add(Me.B1)
        Me.GroupPanel1.Controls.Add(Me.B2)
        Me.GroupPanel1.Controls.Add(Me.PCLabel3)
        Me.GroupPanel1.Controls.Add(Me.C1)
        Me.GroupPanel1.Controls.Add(Me.PCLabel4)
        Me.GroupPanel1.Controls.Add(Me.C4)
        Me.GroupPanel1.Controls.Add(Me.PCLabel2)
        Me.GroupPanel1.Controls.Add(Me.C3)
        Me.GroupPanel1.Controls.Add(Me.PCLabelB)
        Me.GroupPanel1.Controls.Add(Me.C2)
        Me.GroupPanel1.Controls.Add(Me.PCLabel5)
        Me.GroupPanel1.Controls.Add(Me.D1)
        Me.GroupPanel1.Controls.Add(Me.PCLabelE)
        Me.GroupPanel1.Controls.Add(Me.PCLabelC)
        Me.GroupPanel1.Controls.Add(Me.E5)
        Me.GroupPanel1.Controls.Add(Me.D4)
        Me.GroupPanel1.Controls.Add(Me.D5)
        Me.GroupPanel1.Controls.Add(Me.PCLabelA)
        Me.GroupPanel1.Controls.Add(Me.C5)
        Me.GroupPanel1.Controls.Add(Me.D3)
        Me.GroupPanel1.Controls.Add(Me.B5)
        Me.GroupPanel1.Controls.Add(Me.PCLabelD)
        Me.GroupPanel1.Controls.Add(Me.A5)
        Me.GroupPanel1.Controls.Add(Me.D2)
        Me.GroupPanel1.Controls.Add(Me.E2)
        Me.GroupPanel1.Controls.Add(Me.E1)
        Me.GroupPanel1.Controls.Add(Me.E3)
        Me.GroupPanel1.Controls.Add(Me.E4)
        Me.GroupPanel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.GroupPanel1.Location = New System.Drawing.Point(185, 20)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(236, 253)
        '
        '
        '
        Me.GroupPanel1.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel1.Style.BackColorGradientAngle = 90
        Me.GroupPanel1.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel1.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.GroupPanel1.Style.BorderBottomWidth = 1
        Me.GroupPanel1.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel1.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.GroupPanel1.Style.BorderLeftWidth = 1
        Me.GroupPanel1.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.GroupPanel1.Style.BorderRightWidth = 1
        Me.GroupPanel1.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.[Single]
        Me.GroupPanel1.Style.BorderTopWidth = 1
        Me.GroupPanel1.Style.CornerDiameter = 4
        Me.GroupPanel1.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel1.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel1.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel1.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel1.TabIndex = 82
        Me.GroupPanel1.Text = "Password Cross"
        '
        'PCLabel1
        '
        Me.PCLabel1.AutoSize = True
        Me.PCLabel1.BackColor = System.Drawing.Color.Transparent
        Me.PCLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCLabel1.Location = New System.Drawing.Point(33, 2)
        Me.PCLabel1.Name = "PCLabel1"
        Me.PCLabel1.Size = New System.Drawing.Size(16, 16)
        Me.PCLabel1.TabIndex = 40
        Me.PCLabel1.Text = "1"
        '
        'A2
        '
        Me.A2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.A2.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.A2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.A2.Location = New System.Drawing.Point(60, 19)
        Me.A2.Name = "A2"
        Me.A2.Size = New System.Drawing.Size(40, 40)
        Me.A2.TabIndex = 27
        Me.A2.Text = "A2"
        '
        'A3
        '
        Me.A3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.A3.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.A3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.A3.Location = New System.Drawing.Point(100, 19)
        Me.A3.Name = "A3"
        Me.A3.Size = New System.Drawing.Size(40, 40)
        Me.A3.TabIndex = 26
        Me.A3.Text = "A3"
        '
        'A4
        '
        Me.A4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.A4.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.A4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.A4.Location = New System.Drawing.Point(140, 19)
        Me.A4.Name = "A4"
        Me.A4.Size = New System.Drawing.Size(40, 40)
        Me.A4.TabIndex = 25
        Me.A4.Text = "A4"
        '
        'B4
        '
        Me.B4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.B4.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.B4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.B4.Location = New System.Drawing.Point(140, 59)
        Me.B4.Name = "B4"
        Me.B4.Size = New System.Drawing.Size(40, 40)
        Me.B4.TabIndex = 29
        Me.B4.Text = "B4"
        '
        'A1
        '
        Me.A1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.A1.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.A1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.A1.Location = New System.Drawing.Point(20, 19)
        Me.A1.Name = "A1"
        Me.A1.Size = New System.Drawing.Size(40, 40)
        Me.A1.TabIndex = 24
        Me.A1.Text = "A1"
        '
        'B3
        '
        Me.B3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.B3.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.B3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.B3.Location = New System.Drawing.Point(100, 59)
        Me.B3.Name = "B3"
        Me.B3.Size = New System.Drawing.Size(40, 40)
        Me.B3.TabIndex = 30
        Me.B3.Text = "B3"
        '
        'B1
        '
        Me.B1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.B1.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.B1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.B1.Location = New System.Drawing.Point(20, 59)
        Me.B1.Name = "B1"
        Me.B1.Size = New System.Drawing.Size(40, 40)
        Me.B1.TabIndex = 28
        Me.B1.Text = "B1"
        '
        'B2
        '
        Me.B2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.B2.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.B2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.B2.Location = New System.Drawing.Point(60, 59)
        Me.B2.Name = "B2"
        Me.B2.Size = New System.Drawing.Size(40, 40)
        Me.B2.TabIndex = 31
        Me.B2.Text = "B2"
        '
        'PCLabel3
        '
        Me.PCLabel3.AutoSize = True
        Me.PCLabel3.BackColor = System.Drawing.Color.Transparent
        Me.PCLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCLabel3.Location = New System.Drawing.Point(114, 2)
        Me.PCLabel3.Name = "PCLabel3"
        Me.PCLabel3.Size = New System.Drawing.Size(16, 16)
        Me.PCLabel3.TabIndex = 42
        Me.PCLabel3.Text = "3"
        '
        'C1
        '
        Me.C1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.C1.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.C1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.C1.Location = New System.Drawing.Point(20, 99)
        Me.C1.Name = "C1"
        Me.C1.Size = New System.Drawing.Size(40, 40)
        Me.C1.TabIndex = 32
        Me.C1.Text = "C1"
        '
        'PCLabel4
        '
        Me.PCLabel4.AutoSize = True
        Me.PCLabel4.BackColor = System.Drawing.Color.Transparent
        Me.PCLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCLabel4.Location = New System.Drawing.Point(154, 2)
        Me.PCLabel4.Name = "PCLabel4"
        Me.PCLabel4.Size = New System.Drawing.Size(16, 16)
        Me.PCLabel4.TabIndex = 43
        Me.PCLabel4.Text = "4"
        '
        'C4
        '
        Me.C4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.C4.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.C4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.C4.Location = New System.Drawing.Point(140, 99)
        Me.C4.Name = "C4"
        Me.C4.Size = New System.Drawing.Size(40, 40)
        Me.C4.TabIndex = 33
        Me.C4.Text = "C4"
        '
        'PCLabel2
        '
        Me.PCLabel2.AutoSize = True
        Me.PCLabel2.BackColor = System.Drawing.Color.Transparent
        Me.PCLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCLabel2.Location = New System.Drawing.Point(74, 2)
        Me.PCLabel2.Name = "PCLabel2"
        Me.PCLabel2.Size = New System.Drawing.Size(16, 16)
        Me.PCLabel2.TabIndex = 41
        Me.PCLabel2.Text = "2"
        '
        'C3
        '
        Me.C3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.C3.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.C3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.C3.Location = New System.Drawing.Point(100, 99)
        Me.C3.Name = "C3"
        Me.C3.Size = New System.Drawing.Size(40, 40)
        Me.C3.TabIndex = 34
        Me.C3.Text = "C3"
        '
        'PCLabelB
        '
        Me.PCLabelB.AutoSize = True
        Me.PCLabelB.BackColor = System.Drawing.Color.Transparent
        Me.PCLabelB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCLabelB.Location = New System.Drawing.Point(2, 72)
        Me.PCLabelB.Name = "PCLabelB"
        Me.PCLabelB.Size = New System.Drawing.Size(18, 16)
        Me.PCLabelB.TabIndex = 45
        Me.PCLabelB.Text = "B"
        '
        'C2
        '
        Me.C2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.C2.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.C2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.C2.Location = New System.Drawing.Point(60, 99)
        Me.C2.Name = "C2"
        Me.C2.Size = New System.Drawing.Size(40, 40)
        Me.C2.TabIndex = 35
        Me.C2.Text = "C2"
        '
        'PCLabel5
        '
        Me.PCLabel5.AutoSize = True
        Me.PCLabel5.BackColor = System.Drawing.Color.Transparent
        Me.PCLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCLabel5.Location = New System.Drawing.Point(189, 2)
        Me.PCLabel5.Name = "PCLabel5"
        Me.PCLabel5.Size = New System.Drawing.Size(16, 16)
        Me.PCLabel5.TabIndex = 58
        Me.PCLabel5.Text = "5"
        '
        'D1
        '
        Me.D1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.D1.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.D1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.D1.Location = New System.Drawing.Point(20, 139)
        Me.D1.Name = "D1"
        Me.D1.Size = New System.Drawing.Size(40, 40)
        Me.D1.TabIndex = 36
        Me.D1.Text = "D1"
        '
        'PCLabelE
        '
        Me.PCLabelE.AutoSize = True
        Me.PCLabelE.BackColor = System.Drawing.Color.Transparent
        Me.PCLabelE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCLabelE.Location = New System.Drawing.Point(2, 191)
        Me.PCLabelE.Name = "PCLabelE"
        Me.PCLabelE.Size = New System.Drawing.Size(18, 16)
        Me.PCLabelE.TabIndex = 57
        Me.PCLabelE.Text = "E"
        '
        'PCLabelC
        '
        Me.PCLabelC.AutoSize = True
        Me.PCLabelC.BackColor = System.Drawing.Color.Transparent
        Me.PCLabelC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCLabelC.Location = New System.Drawing.Point(2, 112)
        Me.PCLabelC.Name = "PCLabelC"
        Me.PCLabelC.Size = New System.Drawing.Size(18, 16)
        Me.PCLabelC.TabIndex = 46
        Me.PCLabelC.Text = "C"
        '
        'E5
        '
        Me.E5.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.E5.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.E5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E5.Location = New System.Drawing.Point(180, 179)
        Me.E5.Name = "E5"
        Me.E5.Size = New System.Drawing.Size(40, 40)
        Me.E5.TabIndex = 56
        Me.E5.Text = "E5"
        '
        'D4
        '
        Me.D4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.D4.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.D4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.D4.Location = New System.Drawing.Point(140, 139)
        Me.D4.Name = "D4"
        Me.D4.Size = New System.Drawing.Size(40, 40)
        Me.D4.TabIndex = 37
        Me.D4.Text = "D4"
        '
        'D5
        '
        Me.D5.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.D5.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.D5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.D5.Location = New System.Drawing.Point(180, 139)
        Me.D5.Name = "D5"
        Me.D5.Size = New System.Drawing.Size(40, 40)
        Me.D5.TabIndex = 55
        Me.D5.Text = "D5"
        '
        'PCLabelA
        '
        Me.PCLabelA.AutoSize = True
        Me.PCLabelA.BackColor = System.Drawing.Color.Transparent
        Me.PCLabelA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCLabelA.Location = New System.Drawing.Point(2, 31)
        Me.PCLabelA.Name = "PCLabelA"
        Me.PCLabelA.Size = New System.Drawing.Size(18, 16)
        Me.PCLabelA.TabIndex = 44
        Me.PCLabelA.Text = "A"
        '
        'C5
        '
        Me.C5.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.C5.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.C5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.C5.Location = New System.Drawing.Point(180, 99)
        Me.C5.Name = "C5"
        Me.C5.Size = New System.Drawing.Size(40, 40)
        Me.C5.TabIndex = 54
        Me.C5.Text = "C5"
        '
        'D3
        '
        Me.D3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.D3.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.D3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.D3.Location = New System.Drawing.Point(100, 139)
        Me.D3.Name = "D3"
        Me.D3.Size = New System.Drawing.Size(40, 40)
        Me.D3.TabIndex = 38
        Me.D3.Text = "D3"
        '
        'B5
        '
        Me.B5.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.B5.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.B5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.B5.Location = New System.Drawing.Point(180, 59)
        Me.B5.Name = "B5"
        Me.B5.Size = New System.Drawing.Size(40, 40)
        Me.B5.TabIndex = 53
        Me.B5.Text = "B5"
        '
        'PCLabelD
        '
        Me.PCLabelD.AutoSize = True
        Me.PCLabelD.BackColor = System.Drawing.Color.Transparent
        Me.PCLabelD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCLabelD.Location = New System.Drawing.Point(1, 152)
        Me.PCLabelD.Name = "PCLabelD"
        Me.PCLabelD.Size = New System.Drawing.Size(19, 16)
        Me.PCLabelD.TabIndex = 47
        Me.PCLabelD.Text = "D"
        '
        'A5
        '
        Me.A5.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.A5.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.A5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.A5.Location = New System.Drawing.Point(180, 19)
        Me.A5.Name = "A5"
        Me.A5.Size = New System.Drawing.Size(40, 40)
        Me.A5.TabIndex = 52
        Me.A5.Text = "A5"
        '
        'D2
        '
        Me.D2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.D2.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.D2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.D2.Location = New System.Drawing.Point(60, 139)
        Me.D2.Name = "D2"
        Me.D2.Size = New System.Drawing.Size(40, 40)
        Me.D2.TabIndex = 39
        Me.D2.Text = "D2"
        '
        'E2
        '
        Me.E2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.E2.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.E2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E2.Location = New System.Drawing.Point(60, 179)
        Me.E2.Name = "E2"
        Me.E2.Size = New System.Drawing.Size(40, 40)
        Me.E2.TabIndex = 51
        Me.E2.Text = "E2"
        '
        'E1
        '
        Me.E1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.E1.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.E1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E1.Location = New System.Drawing.Point(20, 179)
        Me.E1.Name = "E1"
        Me.E1.Size = New System.Drawing.Size(40, 40)
        Me.E1.TabIndex = 48
        Me.E1.Text = "E1"
        '
        'E3
        '
        Me.E3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.E3.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.E3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E3.Location = New System.Drawing.Point(100, 179)
        Me.E3.Name = "E3"
        Me.E3.Size = New System.Drawing.Size(40, 40)
        Me.E3.TabIndex = 50
        Me.E3.Text = "E3"
        '
        'E4
        '
        Me.E4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.E4.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.E4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E4.Location = New System.Drawing.Point(140, 179)
        Me.E4.Name = "E4"
        Me.E4.Size = New System.Drawing.Size(40, 40)
        Me.E4.TabIndex = 49
        Me.E4.Text = "E4"
        '
        'passwordbox
        '
        Me.passwordbox.Border.BackColor = System.Drawing.SystemColors.HotTrack
        Me.passwordbox.Border.BackColor2 = System.Drawing.Color.CornflowerBlue
        Me.passwordbox.Border.Class = "TextBoxBorder"
        Me.passwordbox.Border.CornerDiameter = 4
        Me.passwordbox.Border.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.passwordbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.passwordbox.Location = New System.Drawing.Point(83, 278)
        Me.passwordbox.Name = "passwordbox"
        Me.passwordbox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(8226)
        Me.passwordbox.Size = New System.Drawing.Size(338, 28)
        Me.passwordbox.TabIndex = 80
        '
        'DisableTaskMan
        '
        Me.DisableTaskMan.BackColor = System.Drawing.Color.Transparent
        Me.DisableTaskMan.Location = New System.Drawing.Point(16, 251)
        Me.DisableTaskMan.Name = "DisableTaskMan"
        Me.DisableTaskMan.Size = New System.Drawing.Size(148, 16)
        Me.DisableTaskMan.TabIndex = 61
        Me.DisableTaskMan.Text = "Disabled Task Manager"
        '
        'BasicLock
        '
        Me.BasicLock.Checked = True
        Me.BasicLock.ColorTable = DevComponents.DotNetBar.eRibbonTabColor.Orange
        Me.BasicLock.CommandParameter = ""
        Me.BasicLock.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BasicLock.ImagePaddingHorizontal = 8
        Me.BasicLock.Name = "BasicLock"
        Me.BasicLock.Panel = Me.BasLockPanel
        Me.BasicLock.Text = "Basic Lock"
        '
        'ProfessionalLock
        '
        Me.ProfessionalLock.ColorTable = DevComponents.DotNetBar.eRibbonTabColor.Green
        Me.ProfessionalLock.CommandParameter = ""
        Me.ProfessionalLock.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ProfessionalLock.ImagePaddingHorizontal = 8
        Me.ProfessionalLock.Name = "ProfessionalLock"
        Me.ProfessionalLock.Panel = Me.ProLockPanel
        Me.ProfessionalLock.Text = "Professional Lock"
        '
        'USBKeyLock
        '
        Me.USBKeyLock.Cursor = System.Windows.Forms.Cursors.Hand
        Me.USBKeyLock.ImagePaddingHorizontal = 8
        Me.USBKeyLock.Name = "USBKeyLock"
        Me.USBKeyLock.Panel = Me.RibbonPanel1
        Me.USBKeyLock.Text = "USB Key"
        '
        'Lockdown
        '
        Me.Lockdown.AutoExpandOnClick = True
        Me.Lockdown.CanCustomize = False
        Me.Lockdown.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.Lockdown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lockdown.HotForeColor = System.Drawing.Color.Red
        Me.Lockdown.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Color
        Me.Lockdown.HoverImage = Global.Elite_Desktop_Lock_2.My.Resources.Resources.Lock_pressed
        Me.Lockdown.Image = Global.Elite_Desktop_Lock_2.My.Resources.Resources.Lock_Unpressed
        Me.Lockdown.ImageFixedSize = New System.Drawing.Size(40, 40)
        Me.Lockdown.ImagePaddingHorizontal = 2
        Me.Lockdown.ImagePaddingVertical = 2
        Me.Lockdown.Name = "Lockdown"
        Me.Lockdown.PressedImage = Global.Elite_Desktop_Lock_2.My.Resources.Resources.Lock_pressed2
        Me.Lockdown.ShowSubItems = False
        Me.Lockdown.Text = "Lockdown"
        '
        'LabelItem1
        '
        Me.LabelItem1.Name = "LabelItem1"
        Me.LabelItem1.Text = "«« Lock ««"
        '
        'KeepNormalSize
        '
        Me.KeepNormalSize.Enabled = True
        Me.KeepNormalSize.Interval = 1
        '
        'NotifyIcon
        '
        Me.NotifyIcon.ContextMenuStrip = Me.ContextMenuStrip1
        Me.NotifyIcon.Icon = CType(resources.GetObject("NotifyIcon.Icon"), System.Drawing.Icon)
        Me.NotifyIcon.Text = "Elite Desktop Lock"
        Me.NotifyIcon.Visible = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LockToolStripMenuItem, Me.RestartingToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(111, 70)
        '
        'LockToolStripMenuItem
        '
        Me.LockToolStripMenuItem.Image = Global.Elite_Desktop_Lock_2.My.Resources.Resources.Logo
        Me.LockToolStripMenuItem.Name = "LockToolStripMenuItem"
        Me.LockToolStripMenuItem.Size = New System.Drawing.Size(110, 22)
        Me.LockToolStripMenuItem.Text = "Lock!"
        '
        'RestartingToolStripMenuItem
        '
        Me.RestartingToolStripMenuItem.Image = Global.Elite_Desktop_Lock_2.My.Resources.Resources._1302769968_button_blue_repeat
        Me.RestartingToolStripMenuItem.Name = "RestartingToolStripMenuItem"
        Me.RestartingToolStripMenuItem.Size = New System.Drawing.Size(110, 22)
        Me.RestartingToolStripMenuItem.Text = "Restart"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Image = Global.Elite_Desktop_Lock_2.My.Resources.Resources._1302822142_Delete
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(110, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        Me.OpenFileDialog1.InitialDirectory = "My Computer"
        '
        'UsbLockSetter
        '
        Me.UsbLockSetter.Interval = 2000
        '
        'RibbonTabItem1
        '
        Me.RibbonTabItem1.ColorTable = DevComponents.DotNetBar.eRibbonTabColor.Green
        Me.RibbonTabItem1.ImagePaddingHorizontal = 8
        Me.RibbonTabItem1.Name = "RibbonTabItem1"
        Me.RibbonTabItem1.Panel = Me.RibbonPanel2
        Me.RibbonTabItem1.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor(2)
        Me.RibbonTabItem1.Text = "Donate!"
        '
        'RibbonPanel2
        '
        Me.RibbonPanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonPanel2.Controls.Add(Me.Label1)
        Me.RibbonPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RibbonPanel2.Location = New System.Drawing.Point(0, 55)
        Me.RibbonPanel2.Name = "RibbonPanel2"
        Me.RibbonPanel2.Padding = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.RibbonPanel2.Size = New System.Drawing.Size(428, 309)
        Me.RibbonPanel2.TabIndex = 4
        Me.RibbonPanel2.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(73, 137)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(283, 26)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Donate money to paypal: Email: donate@mail.example " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This will help us get a websi" & _
            "te running and oter better stuff "
        '
        'main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(428, 366)
        Me.Controls.Add(Me.MainPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "main"
        Me.Text = "Elite Desktop Lock 3"
        Me.MainPanel.ResumeLayout(False)
        Me.MainPanel.PerformLayout()
        Me.RibbonPanel1.ResumeLayout(False)
        Me.RibbonPanel1.PerformLayout()
        Me.GroupPanel4.ResumeLayout(False)
        Me.GroupPanel4.PerformLayout()
        Me.GroupPanel3.ResumeLayout(False)
        Me.GroupPanel3.PerformLayout()
        Me.BasLockPanel.ResumeLayout(False)
        Me.ProLockPanel.ResumeLayout(False)
        Me.GroupPanel2.ResumeLayout(False)
        Me.GroupPanel2.PerformLayout()
        Me.GroupPanel1.ResumeLayout(False)
        Me.GroupPanel1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.RibbonPanel2.ResumeLayout(False)
        Me.RibbonPanel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
