Imports System.IO

Partial Public Class main
    Inherits System.Windows.Forms.Form

    ''' <summary>The key file's name, at the top of the USB drive or folder in USBPATH.</summary>
    Friend Const KeyFileName As String = "SecurityKey.key"

    Private Shared ReadOnly KeyMaker As New Random

    ''' <summary>The glass window that the stick's absence locked the desktop with.</summary>
    Private StickLock As Form

    ''' <summary>
    ''' Fills the drive list with the ready removable drives and shows the free space left, in percent, on the drive
    ''' that holds the path in USBPATH. The box stays editable, so a drive or a folder can also be typed.
    ''' </summary>
    Private Sub ReloadDrives(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load, ButtonX1.Click
        USBPATH.Items.Clear()
        For Each drive In DriveInfo.GetDrives()
            If drive.IsReady AndAlso drive.DriveType = DriveType.Removable Then USBPATH.Items.Add(drive.Name)
        Next
        If Directory.Exists(USBPATH.Text) Then
            Dim drive As New DriveInfo(USBPATH.Text)
            ProgressBarX1.Value = CInt(drive.TotalFreeSpace * 100 \ drive.TotalSize)
        End If
    End Sub

    ''' <summary>
    ''' The security key's length: each key type twice the one before, from Normal (16) to Ultimate (512); Normal
    ''' when none is checked.
    ''' </summary>
    Friend Function SecurityKeyLength() As Integer
        Dim keyTypes() As RadioButton = {NormalKey, SuperKey, MegaKey, ProfessionalKey, EliteKey, UltimateKey}
        Return 16 << Math.Max(Array.FindIndex(keyTypes, Function(keyType) keyType.Checked), 0)
    End Function

    Private Function NewSecurityKey() As String
        Const Characters As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZabcdefghijklmnopqrstuvwxyz0123456789"
        Return New String(Enumerable.Range(0, SecurityKeyLength()).Select(Function(i) Characters(KeyMaker.Next(Characters.Length))).ToArray())
    End Function

    Private ReadOnly Property KeyFile As String
        Get
            Return Path.Combine(USBPATH.Text, KeyFileName)
        End Get
    End Property

    ''' <summary>
    ''' Writes the key file with the names and a new key, keeps its text in the hidden box and lets UsbLockSetter
    ''' watch the stick; the program stays in the tray.
    ''' </summary>
    Private Sub UsbKeyLockdown()
        If Not Directory.Exists(USBPATH.Text) Then
            MsgBox("Please select the USB drive", MsgBoxStyle.Exclamation)
            Return
        End If
        KeyFileText.Text = Firstname.Text & vbCrLf & Lastname.Text & vbCrLf & NewSecurityKey()
        File.WriteAllText(KeyFile, KeyFileText.Text)
        UsbLockSetter.Start()
        Hide()
    End Sub

    ''' <summary>
    ''' While the key file holds the kept text, a lock that the stick's absence set is lifted; while it is missing or
    ''' differs, the desktop is locked, unless it is locked already.
    ''' </summary>
    Private Sub UsbLockSetter_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UsbLockSetter.Tick
        If File.Exists(KeyFile) AndAlso File.ReadAllText(KeyFile) = KeyFileText.Text Then
            If StickLock IsNot Nothing AndAlso Not StickLock.IsDisposed Then
                StickLock.Close()
                Show()
            End If
        ElseIf LockWindow Is Nothing OrElse LockWindow.IsDisposed Then
            LockWith(New WindowGlassBasic)
            StickLock = LockWindow
        End If
    End Sub
End Class
