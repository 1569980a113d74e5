Public Class MainWindowTests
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
End Class
