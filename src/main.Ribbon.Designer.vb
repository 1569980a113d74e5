Partial Class main
    Inherits System.Windows.Forms.Form

    Friend WithEvents MainPanel As DevComponents.DotNetBar.RibbonControl
    Friend WithEvents BasLockPanel As DevComponents.DotNetBar.RibbonPanel
    Friend WithEvents ProLockPanel As DevComponents.DotNetBar.RibbonPanel
    Friend WithEvents BasicLock As DevComponents.DotNetBar.RibbonTabItem
    Friend WithEvents ProfessionalLock As DevComponents.DotNetBar.RibbonTabItem
    Friend WithEvents Lockdown As DevComponents.DotNetBar.Office2007StartButton
    Friend WithEvents KeepNormalSize As System.Windows.Forms.Timer
    Friend WithEvents NotifyIcon As System.Windows.Forms.NotifyIcon
    Friend WithEvents PCLabelD As System.Windows.Forms.Label
    Friend WithEvents PCLabelC As System.Windows.Forms.Label
    Friend WithEvents PCLabelB As System.Windows.Forms.Label
    Friend WithEvents PCLabelA As System.Windows.Forms.Label
    Friend WithEvents PCLabel4 As System.Windows.Forms.Label
    Friend WithEvents PCLabel3 As System.Windows.Forms.Label
    Friend WithEvents PCLabel2 As System.Windows.Forms.Label
    Friend WithEvents PCLabel1 As System.Windows.Forms.Label
    Friend WithEvents D2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents D3 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents D4 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents D1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents C2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents C3 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents C4 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents C1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents B2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents B3 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents B4 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents B1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents A2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents A3 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents A4 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents A1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents PCLabel5 As System.Windows.Forms.Label
    Friend WithEvents PCLabelE As System.Windows.Forms.Label
    Friend WithEvents E5 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents D5 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents C5 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents B5 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents A5 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents E2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents E3 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents E4 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents E1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents DisableTaskMan As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents PasswordSlider5 As DevComponents.DotNetBar.Controls.Slider
    Friend WithEvents PasswordSlider4 As DevComponents.DotNetBar.Controls.Slider
    Friend WithEvents PasswordSlider3 As DevComponents.DotNetBar.Controls.Slider
    Friend WithEvents PasswordSlider2 As DevComponents.DotNetBar.Controls.Slider
    Friend WithEvents PasswordSlider1 As DevComponents.DotNetBar.Controls.Slider
    Friend WithEvents Password5 As System.Windows.Forms.TextBox
    Friend WithEvents Password4 As System.Windows.Forms.TextBox

End Class
