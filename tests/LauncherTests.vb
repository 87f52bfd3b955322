''' <summary>
''' Checks the launcher form: its startup through Main, its title, menu, icon and captions, and that
''' each menu entry opens its window as a visible child inside it. The first test runs the real
''' message loop and closes the form from a timer. The second test clicks entries on a shown
''' launcher while Boxes answers any box the opened windows raise.
''' </summary>
Public Class LauncherTests

    <Fact>
    Public Sub MainShowsTheLauncherWithItsMenuAndCaptions()
        Dim seen As Form15 = Nothing
        Dim captions As String = Nothing
        Using closer As New Timer With {.Interval = 50, .Enabled = True}
            ' Main blocks in its message loop, so the timer reads the captions and closes the
            ' launcher from inside that loop, which lets Main return.
            AddHandler closer.Tick, Sub()
                                        seen = Application.OpenForms.OfType(Of Form15)().FirstOrDefault()
                                        If seen Is Nothing Then Return
                                        captions = String.Join(",", seen.Controls.OfType(Of Label)().Where(Function(l) l.Visible).Select(Function(l) l.Text).OrderBy(Function(t) t))
                                        seen.Close()
                                    End Sub
            Form15.Main()
        End Using
        Assert.Equal("ZENLEBEX'S PROGRAMS", seen.Text)
        Assert.True(seen.IsMdiContainer)
        Assert.NotNull(seen.Icon)
        ' Menu titles are compared in the menu's own order, while the label captions were sorted
        ' before being joined.
        Assert.Equal("menu 3,menu 4,menu 2,menu 1,menu 8,menu 7,Home,Menu 5", String.Join(",", seen.Menu.MenuItems.Cast(Of MenuItem)().Select(Function(m) m.Text)))
        Assert.Equal("Menu 1,Menu 2,Menu 6,Menu 7,Menu 8", captions)
    End Sub

    <Fact>
    Public Sub EachMenuEntryOpensItsToolInsideTheLauncher()
        Using boxes As New Boxes, launcher As New Form15
            launcher.Show()
            Dim entries = {(launcher.MenuItem4, GetType(Form3)), (launcher.MenuItem5, GetType(Form4)), (launcher.MenuItem6, GetType(Form5)),
                           (launcher.MenuItem7, GetType(form20)), (launcher.MenuItem8, GetType(form21)), (launcher.MenuItem2, GetType(Form1)), (launcher.MenuItem3, GetType(Form2))}
            For Each entry In entries
                Dim before = launcher.MdiChildren.Length
                entry.Item1.PerformClick()
                ' Children opened earlier are removed from the list, and Single fails unless
                ' exactly one new window appeared.
                Dim opened = launcher.MdiChildren.Except(launcher.MdiChildren.Take(before)).Single()
                Assert.IsType(entry.Item2, opened)
                Assert.Same(launcher, opened.MdiParent)
                Assert.True(opened.Visible)
            Next
            ' Once any entry has opened a window, none of the launcher's labels stay visible.
            Assert.All(launcher.Controls.OfType(Of Label)(), Sub(l) Assert.False(l.Visible))
        End Using
    End Sub

End Class
