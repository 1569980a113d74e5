<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WindowGlassBasic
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(WindowGlassBasic))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX
        Me.RibbonClientPanel1 = New DevComponents.DotNetBar.Ribbon.RibbonClientPanel
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.ReflectionLabel4 = New DevComponents.DotNetBar.Controls.ReflectionLabel
        Me.ReflectionLabel3 = New DevComponents.DotNetBar.Controls.ReflectionLabel
        Me.BasicPasswordBox3 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.BasicPasswordBox2 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.ReflectionLabel1 = New DevComponents.DotNetBar.Controls.ReflectionLabel
        Me.BasicPasswordBox = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.RibbonClientPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonX1.Location = New System.Drawing.Point(148, 158)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(75, 23)
        Me.ButtonX1.TabIndex = 86
        Me.ButtonX1.Text = "Unlock"
        '
        'RibbonClientPanel1
        '
        Me.RibbonClientPanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.RibbonClientPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonClientPanel1.Controls.Add(Me.ReflectionLabel4)
        Me.RibbonClientPanel1.Controls.Add(Me.ReflectionLabel3)
        Me.RibbonClientPanel1.Controls.Add(Me.BasicPasswordBox3)
        Me.RibbonClientPanel1.Controls.Add(Me.BasicPasswordBox2)
        Me.RibbonClientPanel1.Controls.Add(Me.ReflectionLabel1)
        Me.RibbonClientPanel1.Controls.Add(Me.BasicPasswordBox)
        Me.RibbonClientPanel1.Controls.Add(Me.ButtonX1)
        Me.RibbonClientPanel1.Location = New System.Drawing.Point(125, 42)
        Me.RibbonClientPanel1.Name = "RibbonClientPanel1"
        Me.RibbonClientPanel1.Size = New System.Drawing.Size(369, 198)
        Me.RibbonClientPanel1.Style.Class = "RibbonClientPanel"
        Me.RibbonClientPanel1.TabIndex = 87
        Me.RibbonClientPanel1.Text = "RibbonClientPanel1"
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 1
        '
        'ReflectionLabel4
        '
        Me.ReflectionLabel4.BackColor = System.Drawing.Color.Transparent
        Me.ReflectionLabel4.Location = New System.Drawing.Point(34, 101)
        Me.ReflectionLabel4.Name = "ReflectionLabel4"
        Me.ReflectionLabel4.Size = New System.Drawing.Size(84, 32)
        Me.ReflectionLabel4.TabIndex = 101
        Me.ReflectionLabel4.Text = "<font size=""+3""><font color=""darkblue""><b>3 <i>Password</i></b></font></font>"
        '
        'ReflectionLabel3
        '
        Me.ReflectionLabel3.BackColor = System.Drawing.Color.Transparent
        Me.ReflectionLabel3.Location = New System.Drawing.Point(34, 63)
        Me.ReflectionLabel3.Name = "ReflectionLabel3"
        Me.ReflectionLabel3.Size = New System.Drawing.Size(84, 32)
        Me.ReflectionLabel3.TabIndex = 100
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
        Me.BasicPasswordBox3.Location = New System.Drawing.Point(124, 103)
        Me.BasicPasswordBox3.Name = "BasicPasswordBox3"
        Me.BasicPasswordBox3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(8226)
        Me.BasicPasswordBox3.Size = New System.Drawing.Size(205, 28)
        Me.BasicPasswordBox3.TabIndex = 99
        '
        'BasicPasswordBox2
        '
        Me.BasicPasswordBox2.Border.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BasicPasswordBox2.Border.BackColor2 = System.Drawing.Color.CornflowerBlue
        Me.BasicPasswordBox2.Border.Class = "TextBoxBorder"
        Me.BasicPasswordBox2.Border.CornerDiameter = 4
        Me.BasicPasswordBox2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.BasicPasswordBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BasicPasswordBox2.Location = New System.Drawing.Point(124, 65)
        Me.BasicPasswordBox2.Name = "BasicPasswordBox2"
        Me.BasicPasswordBox2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(8226)
        Me.BasicPasswordBox2.Size = New System.Drawing.Size(205, 28)
        Me.BasicPasswordBox2.TabIndex = 98
        '
        'ReflectionLabel1
        '
        Me.ReflectionLabel1.BackColor = System.Drawing.Color.Transparent
        Me.ReflectionLabel1.Location = New System.Drawing.Point(34, 27)
        Me.ReflectionLabel1.Name = "ReflectionLabel1"
        Me.ReflectionLabel1.Size = New System.Drawing.Size(84, 32)
        Me.ReflectionLabel1.TabIndex = 97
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
        Me.BasicPasswordBox.Location = New System.Drawing.Point(124, 27)
        Me.BasicPasswordBox.Name = "BasicPasswordBox"
        Me.BasicPasswordBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(8226)
        Me.BasicPasswordBox.Size = New System.Drawing.Size(205, 28)
        Me.BasicPasswordBox.TabIndex = 96
        '
        'WindowGlassBasic
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.Glass
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(556, 262)
        Me.Controls.Add(Me.RibbonClientPanel1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "WindowGlassBasic"
        Me.Opacity = 0.7
        Me.Text = "WindowGlassBasic"
        Me.TopMost = True
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.RibbonClientPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents RibbonClientPanel1 As DevComponents.DotNetBar.Ribbon.RibbonClientPanel
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents ReflectionLabel4 As DevComponents.DotNetBar.Controls.ReflectionLabel
    Friend WithEvents ReflectionLabel3 As DevComponents.DotNetBar.Controls.ReflectionLabel
    Friend WithEvents BasicPasswordBox3 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents BasicPasswordBox2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ReflectionLabel1 As DevComponents.DotNetBar.Controls.ReflectionLabel
    Friend WithEvents BasicPasswordBox As DevComponents.DotNetBar.Controls.TextBoxX

End Class
