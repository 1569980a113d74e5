Imports Microsoft.Win32

Partial Public Class main
    Inherits System.Windows.Forms.Form

    ''' <summary>The key under HKEY_CURRENT_USER that holds the DisableTaskMgr policy.</summary>
    Friend Const TaskManagerPolicyKey As String = "Software\Microsoft\Windows\CurrentVersion\Policies\System"

    ''' <summary>Each cell of the password cross adds its name ("A1" ... "E5") to the end of the password.</summary>
    Private Sub PasswordCross_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        A1.Click, A2.Click, A3.Click, A4.Click, A5.Click, _
        B1.Click, B2.Click, B3.Click, B4.Click, B5.Click, _
        C1.Click, C2.Click, C3.Click, C4.Click, C5.Click, _
        D1.Click, D2.Click, D3.Click, D4.Click, D5.Click, _
        E1.Click, E2.Click, E3.Click, E4.Click, E5.Click
        passwordbox.Text &= sender.Text
    End Sub

    ''' <summary>The row label "A" clears the password, to start the cross again.</summary>
    Private Sub PCLabelA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PCLabelA.Click
        passwordbox.Text = ""
    End Sub

    ''' <summary>The box under each volume slider, PasswordN under PasswordSliderN, shows the slider's value.</summary>
    Private Sub PasswordSlider_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        PasswordSlider1.ValueChanged, PasswordSlider2.ValueChanged, PasswordSlider3.ValueChanged, PasswordSlider4.ValueChanged, PasswordSlider5.ValueChanged
        GroupPanel2.Controls(sender.Name.Replace("Slider", "")).Text = sender.Value
    End Sub

    ''' <summary>Writes the DisableTaskMgr policy: 1 turns the task manager off, 0 turns it on again.</summary>
    Friend Shared Sub SetDisableTaskMgr(ByVal value As Integer)
        Using policy = Registry.CurrentUser.CreateSubKey(TaskManagerPolicyKey)
            policy.SetValue("DisableTaskMgr", value, RegistryValueKind.DWord)
        End Using
    End Sub

    Private Sub ProfessionalLockdown()
        Dim glass As New WindowGlassProfessional
        If DisableTaskMan.Checked Then
            SetDisableTaskMgr(1)
            glass.TaskManagerDisabled = True
        End If
        LockWith(glass)
    End Sub
End Class
