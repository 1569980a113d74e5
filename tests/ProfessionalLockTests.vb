Imports Elite_Desktop_Lock_2
Imports Microsoft.Win32

Public Class ProfessionalLockTests
    ''' <summary>
    ''' Reads and writes the real DisableTaskMgr value under HKEY_CURRENT_USER; the read gives
    ''' Nothing when the policy key does not exist. A DWord value comes back as an Integer, so
    ''' Assert.Equal(1, ...) compares two boxed 1s.
    ''' </summary>
    Private Shared Property DisableTaskMgr As Object
        Get
            Using policy = Registry.CurrentUser.OpenSubKey(main.TaskManagerPolicyKey)
                Return policy?.GetValue("DisableTaskMgr")
            End Using
        End Get
        Set(ByVal value As Object)
            main.SetDisableTaskMgr(value)
        End Set
    End Property

    ''' <summary>Sets the password A1C3E5 and the volume 10-20-30-40-50, and locks.</summary>
    Private Shared Function Lock(ByVal main As main, ByVal disableTaskManager As Boolean) As WindowGlassProfessional
        ' Clicking the Professional Lock tab makes Lockdown take the professional path.
        main.ProfessionalLock.PerformClick()
        main.passwordbox.Text = "A1C3E5"
        Dim sliders = {main.PasswordSlider1, main.PasswordSlider2, main.PasswordSlider3, main.PasswordSlider4, main.PasswordSlider5}
        ' Gives slider i the value (i + 1) * 10, that is 10, 20, 30, 40 and 50; each change also
        ' fills the matching PasswordN box on main.
        For i = 0 To 4
            sliders(i).Value = (i + 1) * 10
        Next
        ' When this is True, ProfessionalLockdown writes DisableTaskMgr 1 and marks the glass so
        ' that its unlock writes 0.
        main.DisableTaskMan.Checked = disableTaskManager
        main.Lockdown.PerformClick()
        Return OpenLock(Of WindowGlassProfessional)()
    End Function

    ''' <summary>
    ''' Types a password and five volume numbers into the lock window, so volume must hold at least
    ''' five values. Unlock compares each box with CStr of its slider's value, so 10 must be typed
    ''' as "10" to match.
    ''' </summary>
    Private Shared Sub Enter(ByVal glass As WindowGlassProfessional, ByVal password As String, ByVal ParamArray volume() As Integer)
        glass.passwordbox.Text = password
        Dim boxes = {glass.Password1, glass.Password2, glass.Password3, glass.Password4, glass.Password5}
        For i = 0 To 4
            boxes(i).Text = volume(i).ToString()
        Next
    End Sub

    ''' <summary>
    ''' Cross cells add their names in click order, so clicking A1, C3 and E5 gives "A1C3E5".
    ''' PCLabelA is a label with no PerformClick, so its Click event is raised through OnClick.
    ''' </summary>
    <Fact>
    Sub TheCrossBuildsThePasswordAndTheALabelClearsIt()
        UiThread.Run(Sub()
                         Dim main = StartMain()
                         main.ProfessionalLock.PerformClick()
                         main.A1.PerformClick()
                         main.C3.PerformClick()
                         main.E5.PerformClick()
                         Assert.Equal("A1C3E5", main.passwordbox.Text)
                         CallInside(main.PCLabelA, "OnClick", EventArgs.Empty)
                         Assert.Equal("", main.passwordbox.Text)
                     End Sub)
    End Sub

    ''' <summary>
    ''' Only the moved slider's box changes: the handler removes "Slider" from PasswordSlider4 to
    ''' find Password4 in GroupPanel2, so Password3 stays empty.
    ''' </summary>
    <Fact>
    Sub EachSlidersMoveShowsInItsBox()
        UiThread.Run(Sub()
                         Dim main = StartMain()
                         main.PasswordSlider4.Value = 42
                         Assert.Equal("42", main.Password4.Text)
                         Assert.Equal("", main.Password3.Text)
                     End Sub)
    End Sub

    ''' <summary>
    ''' The policy is set to 0 first, so reading 1 after Lock shows that the lock wrote it. A wrong
    ''' fifth volume (55 against 50) and a short password each show a message and leave the window
    ''' and the policy unchanged. Only the full match writes 0, disposes the glass and shows main.
    ''' </summary>
    <Fact>
    Sub TheTaskManagerStaysOffUntilThePasswordAndTheVolumeUnlock()
        UiThread.Run(Sub()
                         DisableTaskMgr = 0
                         Dim main = StartMain()
                         Dim glass = Lock(main, True)
                         Assert.True(glass.Visible)
                         Assert.False(main.Visible)
                         Assert.Equal(1, DisableTaskMgr)
                         Enter(glass, "A1C3E5", 10, 20, 30, 40, 55)
                         Assert.Equal("Password or Password Volume Didn't match", MessageShownBy(AddressOf glass.ButtonX1.PerformClick))
                         Enter(glass, "A1C3", 10, 20, 30, 40, 50)
                         Assert.NotNull(MessageShownBy(AddressOf glass.ButtonX1.PerformClick))
                         Assert.True(glass.Visible)
                         Assert.Equal(1, DisableTaskMgr)
                         Enter(glass, "A1C3E5", 10, 20, 30, 40, 50)
                         glass.ButtonX1.PerformClick()
                         Assert.True(glass.IsDisposed)
                         Assert.True(main.Visible)
                         Assert.Equal(0, DisableTaskMgr)
                     End Sub)
    End Sub

    ''' <summary>
    ''' Starting from 1 shows that, with DisableTaskMan unchecked, neither the lock nor its unlock
    ''' changes the value; the last line turns the task manager on again.
    ''' </summary>
    <Fact>
    Sub WithoutTheOptionTheTaskManagerSettingIsLeftAlone()
        UiThread.Run(Sub()
                         DisableTaskMgr = 1
                         Dim glass = Lock(StartMain(), False)
                         Enter(glass, "A1C3E5", 10, 20, 30, 40, 50)
                         glass.ButtonX1.PerformClick()
                         Assert.True(glass.IsDisposed)
                         Assert.Equal(1, DisableTaskMgr)
                         DisableTaskMgr = 0
                     End Sub)
    End Sub
End Class
