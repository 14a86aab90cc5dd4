''' <summary>
''' Clicks each of CSv2's six home buttons and checks that it selects its own tab page, then clicks
''' the banner picture and checks that the home page is selected again before the next button.
''' </summary>
Public Class CSv2Tests
    Inherits WindowTest

    <Fact>
    Sub HomeButtonsSelectTheirPagesAndTheBannerReturnsHome()
        Dim s As New CSv2
        s.Show()
        For Each choice In {(s.Button1, s.coreguisettingspage), (s.Button2, s.networkandinternetpage), (s.Button3, s.displaypage),
                            (s.Button4, s.updpage), (s.Button5, s.diagpage), (s.Button6, s.advpage)}
            choice.Item1.PerformClick()
            Assert.Same(choice.Item2, s.TabControl1.SelectedTab)
            ClickOn(s.PictureBox1)
            Assert.Same(s.SettingsHomeScreen, s.TabControl1.SelectedTab)
        Next
    End Sub
End Class
