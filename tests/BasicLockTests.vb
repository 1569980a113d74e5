Imports Elite_Desktop_Lock_2

Public Class BasicLockTests
    ''' <summary>
    ''' Sets the three basic passwords on a new main window and presses Lockdown. No lock tab has
    ''' been clicked, so ChosenLock is still Basic, and LockWith hides main and shows a
    ''' WindowGlassBasic. OpenLock fails unless exactly one such window is open, which holds because
    ''' StartMain disposed every form that earlier tests left open.
    ''' </summary>
    Private Shared Function LockWithPasswords(ByVal main As main) As WindowGlassBasic
        main.BasicPasswordBox.Text = "red"
        main.BasicPasswordBox2.Text = "green"
        main.BasicPasswordBox3.Text = "blue"
        main.Lockdown.PerformClick()
        Pump(50)
        Return OpenLock(Of WindowGlassBasic)()
    End Function

    ''' <summary>
    ''' The three entries typed into the lock window are the ones set on main, so the unlock button
    ''' must dispose the lock window and show main again.
    ''' </summary>
    <Fact>
    Sub LocksOnTopAndTheThreePasswordsUnlock()
        UiThread.Run(Sub()
                         Dim main = StartMain()
                         Dim glass = LockWithPasswords(main)
                         Assert.False(main.Visible)
                         Assert.True(glass.Visible)
                         Assert.True(glass.TopMost)
                         glass.BasicPasswordBox.Text = "red"
                         glass.BasicPasswordBox2.Text = "green"
                         glass.BasicPasswordBox3.Text = "blue"
                         glass.ButtonX1.PerformClick()
                         Pump(50)
                         Assert.True(main.Visible)
                         Assert.True(glass.IsDisposed)
                     End Sub)
    End Sub

    ''' <summary>
    ''' A wrong third entry and a wrong first entry are both expected to give the same text, which
    ''' names Password 1. MessageShownBy closes each box through its timer so the click can return.
    ''' Afterwards the lock window must still be showing and main still hidden.
    ''' </summary>
    <Fact>
    Sub AWrongPasswordKeepsItLockedAndSaysSo()
        UiThread.Run(Sub()
                         Dim main = StartMain()
                         Dim glass = LockWithPasswords(main)
                         glass.BasicPasswordBox.Text = "red"
                         glass.BasicPasswordBox2.Text = "green"
                         glass.BasicPasswordBox3.Text = "black"
                         Assert.Equal("Password 1 Didn't match", MessageShownBy(AddressOf glass.ButtonX1.PerformClick))
                         glass.BasicPasswordBox.Text = "pink"
                         glass.BasicPasswordBox3.Text = "blue"
                         Assert.Equal("Password 1 Didn't match", MessageShownBy(AddressOf glass.ButtonX1.PerformClick))
                         Pump(50)
                         Assert.True(glass.Visible)
                         Assert.False(main.Visible)
                     End Sub)
    End Sub

    ''' <summary>
    ''' Keys.F4 Or Keys.Alt gives KeyCode F4 with Alt set. CallInside invokes the Protected
    ''' OnKeyDown directly, so no real key press is needed, and Handled must come back True.
    ''' </summary>
    <Fact>
    Sub TheLockWindowSwallowsAltF4()
        UiThread.Run(Sub()
                         Dim glass = LockWithPasswords(StartMain())
                         Dim altF4 = New KeyEventArgs(Keys.F4 Or Keys.Alt)
                         CallInside(glass, "OnKeyDown", altF4)
                         Assert.True(altF4.Handled)
                     End Sub)
    End Sub
End Class
