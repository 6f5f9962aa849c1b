''' <summary>
''' Checks the window's state right after start, and that Close disposes it.
''' </summary>
Public Class MainWindowTests
    <Fact>
    Public Sub Start_ShowsGeneralAndPlayerTabsWithEditingAndSavingLocked()
        Driver.Run(
            Sub(d)
                Dim pages = d.Ctl(Of TabControl)("TabControlBAL").TabPages
                Assert.Equal(2, pages.Count)
                Assert.Same(d.Ctl(Of TabPage)("TabPageGeneralSettings"), pages(0))
                Assert.Same(d.Ctl(Of TabPage)("TabPagePlayerSettings"), pages(1))
                ' Before any file is opened, every editing group and the position label stay
                ' disabled, and Save is off as well.
                For Each locked In {"GroupBoxGeneralSettings", "GroupBoxBALSettings", "groupBoxposition", "GroupBoxAbilities", "groupBoxBasicSettings", "comboBoxRegPosition"}
                    Assert.False(d.Ctl(Of Control)(locked).Enabled, locked)
                Next
                Assert.False(d.Ctl(Of ToolStripMenuItem)("SaveToolStripMenuItem").Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub MenuClose_ClosesTheWindow()
        Driver.Run(
            Sub(d)
                d.Click("CloseToolStripMenuItem")
                ' Close disposes the form instead of merely hiding it.
                Assert.True(d.Form.IsDisposed)
            End Sub)
    End Sub
End Class
