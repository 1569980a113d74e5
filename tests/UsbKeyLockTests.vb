Imports System.IO
Imports Elite_Desktop_Lock_2

''' <summary>
''' xUnit builds a new instance for each test and calls Dispose afterwards, so every test gets its
''' own empty temporary folder as the stick.
''' </summary>
Public Class UsbKeyLockTests
    Implements IDisposable

    ''' <summary>A folder that stands in for the USB stick.</summary>
    Private ReadOnly Stick As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())).FullName

    ''' <summary>
    ''' The key file's full path on the stick, so tests can read, delete or rewrite the file the
    ''' form writes.
    ''' </summary>
    Private ReadOnly Property KeyFile As String
        Get
            Return Path.Combine(Stick, main.KeyFileName)
        End Get
    End Property

    ''' <summary>
    ''' Chooses USB key mode first and only then points the path box at the temporary folder,
    ''' leaving the form ready for Lockdown.
    ''' </summary>
    Private Function StartOnUsbKey() As main
        Dim main = StartMain()
        main.USBKeyLock.PerformClick()
        main.USBPATH.Text = Stick
        Return main
    End Function

    ''' <summary>
    ''' Locks with both names filled and the Elite key type, the setup the lock and unlock tests
    ''' build on.
    ''' </summary>
    Private Function LockWithEliteKey() As main
        Dim main = StartOnUsbKey()
        main.Firstname.Text = "Ann"
        main.Lastname.Text = "Lee"
        main.EliteKey.Checked = True
        main.Lockdown.PerformClick()
        Return main
    End Function

    <Fact>
    Sub LockdownWritesTheNamesAndANewKeyToTheStick()
        UiThread.Run(Sub()
                         Dim main = LockWithEliteKey()
                         ' The file holds the first name, the last name and then the key, one per
                         ' line.
                         Dim lines = File.ReadAllLines(KeyFile)
                         Assert.Equal({"Ann", "Lee"}, lines.Take(2))
                         Assert.Matches("^[A-Za-z0-9]{256}$", lines(2))
                         ' The stick's key is present, so the form hides without opening a glass
                         ' window.
                         Assert.False(main.Visible)
                         Assert.Empty(Application.OpenForms.OfType(Of WindowGlassBasic)())
                     End Sub)
    End Sub

    <Fact>
    Sub EachKeyTypeDoublesTheKeyLengthAndNormalIsTheDefault()
        UiThread.Run(Sub()
                         Dim main = StartOnUsbKey()
                         ' The Normal key length is 16, and doubling it five times (32, 64, 128,
                         ' 256, 512) gives the Ultimate length; the Elite key written by Lockdown
                         ' is 256.
                         Assert.Equal(16, main.SecurityKeyLength())
                         main.UltimateKey.Checked = True
                         Assert.Equal(512, main.SecurityKeyLength())
                     End Sub)
    End Sub

    <Fact>
    Sub TheDesktopLocksWhenTheKeyIsGoneAndUnlocksWhenItIsBack()
        UiThread.Run(Sub()
                         Dim main = LockWithEliteKey()
                         Dim key = File.ReadAllText(KeyFile)
                         File.Delete(KeyFile)
                         ' Pumping messages for a while lets the form notice the missing key and
                         ' raise the lock window.
                         Pump(2300)
                         Dim glass = OpenLock(Of WindowGlassBasic)()
                         Assert.True(glass.Visible)
                         ' A key with one extra character must not unlock, since only an exact
                         ' match counts.
                         File.WriteAllText(KeyFile, key & "x")
                         Pump(2300)
                         Assert.False(glass.IsDisposed)
                         File.WriteAllText(KeyFile, key)
                         Pump(2300)
                         Assert.True(glass.IsDisposed)
                         Assert.True(main.Visible)
                     End Sub)
    End Sub

    <Fact>
    Sub APathThatDoesNotExistIsRefused()
        UiThread.Run(Sub()
                         Dim main = StartOnUsbKey()
                         main.USBPATH.Text = Path.Combine(Stick, "missing")
                         ' The refusal is checked by the message text captured while Lockdown is
                         ' clicked.
                         Assert.Equal("Please select the USB drive", MessageShownBy(AddressOf main.Lockdown.PerformClick))
                         Assert.True(main.Visible)
                         ' A refused lock must not start the key watch.
                         Assert.False(main.UsbLockSetter.Enabled)
                     End Sub)
    End Sub

    <Fact>
    Sub ReloadShowsTheFreeSpaceOfTheTypedPathsDrive()
        UiThread.Run(Sub()
                         Dim main = StartOnUsbKey()
                         main.ButtonX1.PerformClick()
                         Dim drive As New DriveInfo(Stick)
                         ' Free space as a whole percent of the drive size, e.g. 37 GB free of 100
                         ' GB gives 37; integer division drops any fraction.
                         Assert.Equal(CInt(drive.TotalFreeSpace * 100 \ drive.TotalSize), main.ProgressBarX1.Value)
                     End Sub)
    End Sub

    ''' <summary>
    ''' Deletes the folder recursively, taking the key file written during the test with it.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(Stick, True)
    End Sub
End Class
