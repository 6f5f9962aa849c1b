''' <summary>
''' Clicks each Help menu item and expects exactly one message box, whose text contains the readme's
''' test command or the product version.
''' </summary>
Public Class HelpMenuTests
    <Fact>
    Public Sub Readme_ShowsTheReadme()
        Driver.Run(
            Sub(d)
                d.Click("ReadmeToolStripMenuItem")
                Assert.Contains("    xvfb-run -a dotnet test tests/BaL.Tests.vbproj", Assert.Single(d.Messages))
            End Sub)
    End Sub

    <Fact>
    Public Sub About_ShowsTheVersion()
        Driver.Run(
            Sub(d)
                d.Click("AboutToolStripMenuItem")
                Assert.Contains(Application.ProductVersion, Assert.Single(d.Messages))
            End Sub)
    End Sub
End Class
