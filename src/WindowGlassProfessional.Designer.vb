<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WindowGlassProfessional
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
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.RibbonClientPanel1 = New DevComponents.DotNetBar.Ribbon.RibbonClientPanel
        Me.ReflectionLabel1 = New DevComponents.DotNetBar.Controls.ReflectionLabel
        Me.passwordbox = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.ReflectionLabel2 = New DevComponents.DotNetBar.Controls.ReflectionLabel
        Me.Password1 = New System.Windows.Forms.TextBox
        Me.Password2 = New System.Windows.Forms.TextBox
        Me.Password3 = New System.Windows.Forms.TextBox
        Me.Password4 = New System.Windows.Forms.TextBox
        Me.Password5 = New System.Windows.Forms.TextBox
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX
        Me.RibbonClientPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1
        '
        'RibbonClientPanel1
        '
        Me.RibbonClientPanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.RibbonClientPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonClientPanel1.Controls.Add(Me.ReflectionLabel1)
        Me.RibbonClientPanel1.Controls.Add(Me.passwordbox)
        Me.RibbonClientPanel1.Controls.Add(Me.ReflectionLabel2)
        Me.RibbonClientPanel1.Controls.Add(Me.Password1)
        Me.RibbonClientPanel1.Controls.Add(Me.Password2)
        Me.RibbonClientPanel1.Controls.Add(Me.Password3)
        Me.RibbonClientPanel1.Controls.Add(Me.Password4)
        Me.RibbonClientPanel1.Controls.Add(Me.Password5)
        Me.RibbonClientPanel1.Controls.Add(Me.ButtonX1)
        Me.RibbonClientPanel1.Location = New System.Drawing.Point(125, 42)
        Me.RibbonClientPanel1.Name = "RibbonClientPanel1"
        Me.RibbonClientPanel1.Size = New System.Drawing.Size(369, 198)
        Me.RibbonClientPanel1.Style.Class = "RibbonClientPanel"
        Me.RibbonClientPanel1.TabIndex = 0
        Me.RibbonClientPanel1.Text = "RibbonClientPanel1"
        '
        'ReflectionLabel1
        '
        Me.ReflectionLabel1.BackColor = System.Drawing.Color.Transparent
        Me.ReflectionLabel1.Location = New System.Drawing.Point(20, 27)
        Me.ReflectionLabel1.Name = "ReflectionLabel1"
        Me.ReflectionLabel1.Size = New System.Drawing.Size(84, 32)
        Me.ReflectionLabel1.TabIndex = 0
        Me.ReflectionLabel1.Text = "<font size=""+3""><font color=""darkblue""><b><i>Password</i></b></font></font>"
        '
        'passwordbox
        '
        Me.passwordbox.Border.BackColor = System.Drawing.SystemColors.HotTrack
        Me.passwordbox.Border.BackColor2 = System.Drawing.Color.CornflowerBlue
        Me.passwordbox.Border.Class = "TextBoxBorder"
        Me.passwordbox.Border.CornerDiameter = 4
        Me.passwordbox.Border.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.passwordbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.passwordbox.Location = New System.Drawing.Point(110, 27)
        Me.passwordbox.Name = "passwordbox"
        Me.passwordbox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(8226)
        Me.passwordbox.Size = New System.Drawing.Size(230, 28)
        Me.passwordbox.TabIndex = 1
        '
        'ReflectionLabel2
        '
        Me.ReflectionLabel2.BackColor = System.Drawing.Color.Transparent
        Me.ReflectionLabel2.Location = New System.Drawing.Point(20, 72)
        Me.ReflectionLabel2.Name = "ReflectionLabel2"
        Me.ReflectionLabel2.Size = New System.Drawing.Size(100, 32)
        Me.ReflectionLabel2.TabIndex = 2
        Me.ReflectionLabel2.Text = "<font size=""+3""><font color=""darkblue""><b><i>Volume</i></b></font></font>"
        '
        'Password1
        '
        Me.Password1.Location = New System.Drawing.Point(124, 78)
        Me.Password1.Name = "Password1"
        Me.Password1.Size = New System.Drawing.Size(25, 20)
        Me.Password1.TabIndex = 3
        '
        'Password2
        '
        Me.Password2.Location = New System.Drawing.Point(156, 78)
        Me.Password2.Name = "Password2"
        Me.Password2.Size = New System.Drawing.Size(25, 20)
        Me.Password2.TabIndex = 4
        '
        'Password3
        '
        Me.Password3.Location = New System.Drawing.Point(188, 78)
        Me.Password3.Name = "Password3"
        Me.Password3.Size = New System.Drawing.Size(25, 20)
        Me.Password3.TabIndex = 5
        '
        'Password4
        '
        Me.Password4.Location = New System.Drawing.Point(220, 78)
        Me.Password4.Name = "Password4"
        Me.Password4.Size = New System.Drawing.Size(25, 20)
        Me.Password4.TabIndex = 6
        '
        'Password5
        '
        Me.Password5.Location = New System.Drawing.Point(252, 78)
        Me.Password5.Name = "Password5"
        Me.Password5.Size = New System.Drawing.Size(25, 20)
        Me.Password5.TabIndex = 7
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonX1.Location = New System.Drawing.Point(148, 158)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(75, 23)
        Me.ButtonX1.TabIndex = 8
        Me.ButtonX1.Text = "Unlock"
        '
        'WindowGlassProfessional
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.Glass
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(556, 262)
        Me.Controls.Add(Me.RibbonClientPanel1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "WindowGlassProfessional"
        Me.Opacity = 0.7
        Me.Text = "WindowGlassProfessional"
        Me.TopMost = True
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.RibbonClientPanel1.ResumeLayout(False)
        Me.RibbonClientPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents RibbonClientPanel1 As DevComponents.DotNetBar.Ribbon.RibbonClientPanel
    Friend WithEvents ReflectionLabel1 As DevComponents.DotNetBar.Controls.ReflectionLabel
    Friend WithEvents passwordbox As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ReflectionLabel2 As DevComponents.DotNetBar.Controls.ReflectionLabel
    Friend WithEvents Password1 As System.Windows.Forms.TextBox
    Friend WithEvents Password2 As System.Windows.Forms.TextBox
    Friend WithEvents Password3 As System.Windows.Forms.TextBox
    Friend WithEvents Password4 As System.Windows.Forms.TextBox
    Friend WithEvents Password5 As System.Windows.Forms.TextBox
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX

End Class
