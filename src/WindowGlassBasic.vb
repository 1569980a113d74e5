Imports DevComponents.DotNetBar

Public Class WindowGlassBasic
    Protected Overrides Sub OnKeyDown(ByVal e As System.Windows.Forms.KeyEventArgs)
        MyBase.OnKeyDown(e)
        ' Works only because KeyPreview is True, so keys reach the form even while a password box
        ' has focus.
        If e.Alt = True AndAlso e.KeyCode = Keys.F4 Then
            e.Handled = True
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        'Prevent Form from turning of top most property.
        On Error Resume Next
        Me.TopMost = True
        Me.Show()
        Me.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        If BasicPasswordBox.Text = main.BasicPasswordBox.Text And BasicPasswordBox2.Text = main.BasicPasswordBox2.Text Then
            If BasicPasswordBox3.Text = main.BasicPasswordBox3.Text Then
                main.Show()
                ' Timer1 must stop first, because each tick calls Show and would bring this form
                ' back.
                Me.Timer1.Enabled = False
                Me.Close()
            Else
                MsgBox("Password 1 Didn't match", MsgBoxStyle.Exclamation)
            End If
        Else
            MsgBox("Password 1 Didn't match", MsgBoxStyle.Exclamation)
        End If
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        'Center the box in real time.
        On Error Resume Next
        ' Width is an Integer, so / gives a Double that is rounded on assignment: a 1920-wide form
        ' with the 369-wide panel gives 775.5, which becomes 776.
        Me.RibbonClientPanel1.Left = (Me.Width - Me.RibbonClientPanel1.Width) / 2
        Me.RibbonClientPanel1.Top = (Me.Height - Me.RibbonClientPanel1.Height) / 2
    End Sub

    Private Sub WindowGlassBasic_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub
End Class
