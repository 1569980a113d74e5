Imports DevComponents.DotNetBar.Controls

Public Class WindowGlassProfessional
    ''' <summary>True when the lock that showed this window turned the task manager off; Unlock turns it on again.</summary>
    Friend TaskManagerDisabled As Boolean

    Protected Overrides Sub OnKeyDown(ByVal e As System.Windows.Forms.KeyEventArgs)
        MyBase.OnKeyDown(e)
        ' KeyPreview is True, so Alt+F4 reaches the form while a box has focus.
        If e.Alt AndAlso e.KeyCode = Keys.F4 Then e.Handled = True
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        'Keep the form on top and full screen, with the box in its centre.
        On Error Resume Next
        Me.TopMost = True
        Me.Show()
        Me.WindowState = FormWindowState.Maximized
        Me.RibbonClientPanel1.Left = (Me.Width - Me.RibbonClientPanel1.Width) / 2
        Me.RibbonClientPanel1.Top = (Me.Height - Me.RibbonClientPanel1.Height) / 2
    End Sub

    ''' <summary>Unlocks when the password and the five volume numbers are those set on the main window.</summary>
    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        Dim volume() As TextBox = {Password1, Password2, Password3, Password4, Password5}
        Dim sliders() As Slider = {main.PasswordSlider1, main.PasswordSlider2, main.PasswordSlider3, main.PasswordSlider4, main.PasswordSlider5}
        If passwordbox.Text = main.passwordbox.Text AndAlso Enumerable.Range(0, 5).All(Function(i) volume(i).Text = CStr(sliders(i).Value)) Then
            If TaskManagerDisabled Then main.SetDisableTaskMgr(0)
            main.Show()
            Me.Timer1.Enabled = False
            Me.Close()
        Else
            MsgBox("Password or Password Volume Didn't match", MsgBoxStyle.Exclamation)
        End If
    End Sub
End Class
