Imports Microsoft.Win32
Imports Ultimate_Windows_Tweaker

''' <summary>
''' Exercises navigation and the slider pages. Side links decide which tab pages are present and
''' which link is bold, and the bottom buttons show only for the first six links. Sliders update a
''' partner label or text box, and Button1 writes their values. Button2 restores the thumbnail
''' sliders, Button3 closes the window and Button5 leaves it open. Each test opens its own window
''' through StartTests.ShowApp, and most click a side link first so the buttons can be clicked.
''' </summary>
Public Class PageTests

    ''' <summary>Moves a slider as a user does: its value changes, then its Scroll is raised.</summary>
    Private Shared Sub MoveSlider(bar As TrackBar, value As Integer)
        bar.Value = value
        ' Setting Value raises ValueChanged but not Scroll, so the protected OnScroll is invoked
        ' by reflection to reach handlers that listen to Scroll, as dragging would.
        GetType(TrackBar).GetMethod("OnScroll", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(bar, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub SideLinksShowTheirPagesAndButtons()
        Dim form = StartTests.ShowApp()
        Dim links = {form.sidecustomiza, form.sideuser, form.sideperformance, form.sidesecurity, form.sideie, form.sideadditional, form.sideabout, form.sidesysinfo}
        ' Each entry is the space-joined names of the tab pages expected after the link at the
        ' same index; pages with two or three tabs list them in order.
        Dim pages = {"taskbar1 WindowsExplorer Windows8", "Logon", "Performance", "Security", "ie", "AdditionalTweaks additionmetro", "About", "SysInfo"}
        For i = 0 To links.Length - 1
            StartTests.ClickLink(links(i))
            Assert.Equal(pages(i), String.Join(" ", form.TabControl1.TabPages.Cast(Of TabPage).Select(Function(p) p.Name)))
            ' Exactly one link may be bold, the one just clicked.
            Assert.Equal({links(i)}, links.Where(Function(l) l.Font.Bold).ToArray())
            ' The first six links are tweak pages, which show all four buttons; About and SysInfo
            ' hide them.
            Dim tweaks = i < 6
            Assert.Equal({tweaks, tweaks, tweaks, tweaks}, {form.Button1.Visible, form.Button3.Visible, form.Button4.Visible, form.Button5.Visible})
        Next
    End Sub

    <Fact>
    Public Sub SlidersShowTheirValuesAndApplyWritesThem()
        Dim form = StartTests.ShowApp()
        StartTests.ClickLink(form.sidecustomiza)
        Dim sliders = {form.firstbar, form.secondbar, form.thirdbar, form.delaytime, form.minthumbnail, form.maxthumbnail, form.topmargin, form.bottommargin, form.leftmargin, form.rightmargin, form.lefttoright, form.righttoleft, form.usernameslide, form.userpictureslide, form.notificationsdisplay}
        ' Index for index with sliders; Label46 is the partner of notificationsdisplay.
        Dim partners As Control() = {form.first, form.second, form.third, form.val, form.slide1, form.slide11, form.slide2, form.slide3, form.slide4, form.slide5, form.textlefttoright, form.textrighttoleft, form.textusernameslide, form.textuserpicture, form.Label46}
        For i = 0 To sliders.Length - 1
            ' Minimum + i + 1 gives each slider a distinct value just above its minimum; for
            ' example delaytime, at i = 3, moves to Minimum + 4.
            Dim value = sliders(i).Minimum + i + 1
            MoveSlider(sliders(i), value)
            ' Some partners carry a " sec" suffix, which is stripped before comparing with the
            ' number.
            Assert.Equal(value.ToString(), partners(i).Text.Replace(" sec", ""))
        Next
        ' 300 is a non-default value, so reading 300 back proves Button1 wrote the slider rather
        ' than leaving the default.
        MoveSlider(form.minthumbnail, 300)
        form.Button1.PerformClick()
        Assert.Equal(300, Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Taskband").GetValue("MinThumbSizePx"))
        form.Dispose()
    End Sub

    <Fact>
    Public Sub ThumbnailDefaultsAreRestored()
        Dim form = StartTests.ShowApp()
        StartTests.ClickLink(form.sidecustomiza)
        For Each bar In {form.minthumbnail, form.maxthumbnail, form.topmargin, form.bottommargin, form.leftmargin, form.rightmargin, form.delaytime}
            ' Every slider goes to its minimum, so a successful restore is distinguishable from
            ' sliders that never moved.
            MoveSlider(bar, bar.Minimum)
        Next
        form.Button2.PerformClick()
        ' Expected defaults are 200 for both thumbnail sizes, 16 for each margin and 400 for the
        ' delay; the partner texts must show the same numbers.
        Assert.Equal({200, 200, 16, 16, 16, 16, 400}, {form.minthumbnail.Value, form.maxthumbnail.Value, form.topmargin.Value, form.bottommargin.Value, form.leftmargin.Value, form.rightmargin.Value, form.delaytime.Value})
        Assert.Equal({"200", "200", "16", "16", "16", "16", "400"}, {form.slide1.Text, form.slide11.Text, form.slide2.Text, form.slide3.Text, form.slide4.Text, form.slide5.Text, form.val.Text})
    End Sub

    <Fact>
    Public Sub CloseClosesTheWindow()
        Dim form = StartTests.ShowApp()
        StartTests.ClickLink(form.sideuser)
        form.Button3.PerformClick()
        ' Button3 is expected to dispose the form, not just hide it.
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub CreateRestorePointRunsWithoutWmi()
        Dim form = StartTests.ShowApp()
        StartTests.ClickLink(form.sideperformance)
        form.Button5.PerformClick()
        ' Button5 must finish without closing or breaking the window when no WMI service answers.
        Assert.False(form.IsDisposed)
        form.Dispose()
    End Sub

End Class
