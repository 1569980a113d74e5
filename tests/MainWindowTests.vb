Imports Elite_Desktop_Lock_2

Public Class MainWindowTests
    ''' <summary>
    ''' MainPanel.Items are the ribbon's tab strip items. The tab switch here rests on the stub's
    ''' RibbonTabItem.OnClick, which checks only the clicked tab and shows only its panel, so
    ''' RibbonPanel2 appears and BasLockPanel hides.
    ''' </summary>
    <Fact>
    Sub ShowsTheFourTabsWithBasicLockOpenAndATabClickShowsItsPanel()
        UiThread.Run(Sub()
                         Dim main = StartMain()
                         Assert.Equal({"Basic Lock", "Professional Lock", "USB Key", "Donate!"},
                                      main.MainPanel.Items.Cast(Of ToolStripItem)().Select(Function(tab) tab.Text).ToArray())
                         Assert.True(main.BasLockPanel.Visible)
                         main.RibbonTabItem1.PerformClick()
                         Assert.True(main.RibbonPanel2.Visible)
                         Assert.False(main.BasLockPanel.Visible)
                     End Sub)
    End Sub

    ''' <summary>
    ''' LockToolStripMenuItem is handled by Lockdown_Click, and a new main starts with ChosenLock
    ''' Basic, so the tray menu must open a WindowGlassBasic and hide main.
    ''' </summary>
    <Fact>
    Sub TheTrayMenusLockLocksLikeLockdown()
        UiThread.Run(Sub()
                         Dim main = StartMain()
                         main.LockToolStripMenuItem.PerformClick()
                         Assert.True(OpenLock(Of WindowGlassBasic)().Visible)
                         Assert.False(main.Visible)
                     End Sub)
    End Sub

    ''' <summary>
    ''' The click on RibbonTabItem1 between ProfessionalLock and Lockdown must leave ChosenLock at
    ''' Professional, so no basic glass opens. The professional glass is closed before BasicLock is
    ''' clicked, which leaves exactly one lock window for OpenLock to find.
    ''' </summary>
    <Fact>
    Sub TheLockTabClickedLastDecidesTheKindOfLock()
        UiThread.Run(Sub()
                         Dim main = StartMain()
                         main.ProfessionalLock.PerformClick()
                         main.RibbonTabItem1.PerformClick()
                         main.Lockdown.PerformClick()
                         Assert.Empty(Application.OpenForms.OfType(Of WindowGlassBasic)())
                         OpenLock(Of WindowGlassProfessional)().Close()
                         main.BasicLock.PerformClick()
                         main.Lockdown.PerformClick()
                         Assert.True(OpenLock(Of WindowGlassBasic)().Visible)
                     End Sub)
    End Sub

    ''' <summary>
    ''' A maximize is only undone at a KeepNormalSize tick, so the 200 ms pump must cover at least
    ''' one tick of that timer while it is enabled.
    ''' </summary>
    <Fact>
    Sub KeepNormalSizeUndoesAMaximize()
        UiThread.Run(Sub()
                         Dim main = StartMain()
                         main.WindowState = FormWindowState.Maximized
                         Pump(200)
                         Assert.Equal(FormWindowState.Normal, main.WindowState)
                     End Sub)
    End Sub

    ''' <summary>
    ''' NotifyIcon's OnMouseDoubleClick is not public, so CallInside raises the event through it by
    ''' reflection; the two calls turn Visible off and then back on.
    ''' </summary>
    <Fact>
    Sub ADoubleClickOnTheTrayIconHidesAndShowsTheMainWindow()
        UiThread.Run(Sub()
                         Dim main = StartMain()
                         Dim doubleClick = New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0)
                         CallInside(main.NotifyIcon, "OnMouseDoubleClick", doubleClick)
                         Assert.False(main.Visible)
                         CallInside(main.NotifyIcon, "OnMouseDoubleClick", doubleClick)
                         Assert.True(main.Visible)
                     End Sub)
    End Sub
End Class
