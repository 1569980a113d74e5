' Partial half of a Windows Forms window class that declares its controls as WithEvents fields,
' mixing standard WinForms types with DevComponents DotNetBar ones. The controls include password
' and name text boxes, key-type radio buttons, a USB path combo box, a progress bar, a timer, a
' file dialog and ribbon tabs. The constructor builds the controls through InitializeComponent
' before any handler can reach them. Dispose releases the components container and then hands off
' to the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class main
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods in any part of this partial class attach to these controls with
    ''' Handles clauses, and assigning a new control to a field moves those handlers to it.
    ''' </summary>
    Friend WithEvents Password3 As System.Windows.Forms.TextBox
    Friend WithEvents Password2 As System.Windows.Forms.TextBox
    Friend WithEvents Password1 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    ''' <summary>
    ''' These DotNetBar fields need the DevComponents library referenced for the class to compile.
    ''' </summary>
    Friend WithEvents passwordbox As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents GroupPanel2 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents BasicPasswordBox As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents LockToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RestartingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReflectionLabel2 As DevComponents.DotNetBar.Controls.ReflectionLabel
    Friend WithEvents ReflectionLabel1 As DevComponents.DotNetBar.Controls.ReflectionLabel
    Friend WithEvents BasicPasswordBox3 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents BasicPasswordBox2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ReflectionLabel4 As DevComponents.DotNetBar.Controls.ReflectionLabel
    Friend WithEvents ReflectionLabel3 As DevComponents.DotNetBar.Controls.ReflectionLabel
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents RibbonPanel1 As DevComponents.DotNetBar.RibbonPanel
    Friend WithEvents USBKeyLock As DevComponents.DotNetBar.RibbonTabItem
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents USBPATH As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents ProgressBarX1 As DevComponents.DotNetBar.Controls.ProgressBarX
    Friend WithEvents Firstname As System.Windows.Forms.TextBox
    Friend WithEvents ReflectionLabel5 As DevComponents.DotNetBar.Controls.ReflectionLabel
    Friend WithEvents Lastname As System.Windows.Forms.TextBox
    Friend WithEvents ReflectionLabel7 As DevComponents.DotNetBar.Controls.ReflectionLabel
    Friend WithEvents ReflectionLabel6 As DevComponents.DotNetBar.Controls.ReflectionLabel
    ''' <summary>
    ''' Radio buttons exclude each other only among siblings that share a parent container.
    ''' </summary>
    Friend WithEvents SuperKey As System.Windows.Forms.RadioButton
    Friend WithEvents UltimateKey As System.Windows.Forms.RadioButton
    Friend WithEvents NormalKey As System.Windows.Forms.RadioButton
    Friend WithEvents GroupPanel4 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents GroupPanel3 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents EliteKey As System.Windows.Forms.RadioButton
    Friend WithEvents ProfessionalKey As System.Windows.Forms.RadioButton
    Friend WithEvents MegaKey As System.Windows.Forms.RadioButton
    Friend WithEvents KeyFileText As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handler can update controls
    ''' directly without Invoke.
    ''' </summary>
    Friend WithEvents UsbLockSetter As System.Windows.Forms.Timer
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents RibbonPanel2 As DevComponents.DotNetBar.RibbonPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RibbonTabItem1 As DevComponents.DotNetBar.RibbonTabItem

    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger step over this constructor.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base form is still disposed if releasing the components
        ' throws.
        Try
            ' When disposing is False the call comes from the finalizer, where managed objects
            ' must not be touched; components is Nothing when nothing was placed in the container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base call releases the window handle and disposes the child controls.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
