' Undoes any maximize of the main form on each timer tick and toggles the form's visibility when
' the tray icon is double-clicked.
#Region "Library"
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
Imports System
Imports System.Threading


#End Region
Partial Public Class main
    Inherits System.Windows.Forms.Form


    Private Sub KeepNormalSize_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeepNormalSize.Tick
        ' A maximize is reverted only when the timer next fires, so it may show briefly.
        If WindowState = FormWindowState.Maximized Then
            WindowState = FormWindowState.Normal
        End If
    End Sub

    Private Sub NotifyIcon_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NotifyIcon.MouseDoubleClick
        If Visible = False Then
            Visible = True
        Else
            Visible = False
        End If
    End Sub


End Class
