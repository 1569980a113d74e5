Partial Public Class main
    Inherits System.Windows.Forms.Form

    Private Enum LockKind
        Basic
        Professional
        UsbKey
    End Enum

    ''' <summary>
    ''' The kind of lock that Lockdown and the tray's "Lock!" set: the lock tab clicked last, Basic at start as the
    ''' designer checks that tab. The Donate! tab leaves it as it is.
    ''' </summary>
    Private ChosenLock As LockKind = LockKind.Basic

    ''' <summary>The glass window that locks the desktop now, or the last one, closed, when it is unlocked.</summary>
    Private LockWindow As Form

    Private Sub BasicLock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BasicLock.Click
        ChosenLock = LockKind.Basic
    End Sub

    Private Sub ProfessionalLock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProfessionalLock.Click
        ChosenLock = LockKind.Professional
    End Sub

    Private Sub USBKeyLock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles USBKeyLock.Click
        ChosenLock = LockKind.UsbKey
    End Sub

    Private Sub Lockdown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lockdown.Click, LockToolStripMenuItem.Click
        Select Case ChosenLock
            Case LockKind.Basic
                LockWith(New WindowGlassBasic)
            Case LockKind.Professional
                ProfessionalLockdown()
            Case LockKind.UsbKey
                UsbKeyLockdown()
        End Select
    End Sub

    ''' <summary>
    ''' Hides the main window and shows the lock window, which is full screen and on top. Its Unlock shows the main
    ''' window again.
    ''' </summary>
    Private Sub LockWith(ByVal window As Form)
        Hide()
        LockWindow = window
        window.Show()
    End Sub

    Private Sub RestartingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RestartingToolStripMenuItem.Click
        NotifyIcon.Visible = False
        Application.Restart()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        NotifyIcon.Visible = False
        Application.Exit()
    End Sub
End Class
