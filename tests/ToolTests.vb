Imports Microsoft.Win32
Imports Ultimate_Windows_Tweaker

''' <summary>
''' Covers the tool buttons and links. It checks the shortcut-arrow toggle and clearing app usage,
''' and that external commands are logged to the file named by COMMANDS_LOG. It also checks that UAC
''' settings and web links fail without closing the window. The update check reads a served version
''' from the file named by UPDATE_SITE_FILE. CheckForUpdates writes that file, arms
''' AnswerMessageBoxes before clicking, and returns the message texts shown.
''' </summary>
Public Class ToolTests

    <Fact>
    Public Sub ShortcutArrowsAreRemovedAndRestored()
        Dim form = StartTests.ShowApp()
        StartTests.ClickLink(form.sidecustomiza)
        ' The button lives on the WindowsExplorer tab, which must be selected so the button is
        ' visible for PerformClick.
        form.TabControl1.SelectedTab = form.WindowsExplorer
        Dim shellIcons = "SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer\Shell Icons"
        Assert.Equal("Remove Shortcut Arrows From Shortcut Icons", form.removeshortarrows.Text)
        form.removeshortarrows.PerformClick()
        ' The first click writes value "29" and relabels the button Restore; the second click
        ' deletes the value and relabels it Remove.
        Assert.Equal("empty.ico,0", Registry.LocalMachine.OpenSubKey(shellIcons).GetValue("29"))
        Assert.Equal("Restore Shortcut Arrows From Shortcut Icons", form.removeshortarrows.Text)
        form.removeshortarrows.PerformClick()
        Assert.Null(Registry.LocalMachine.OpenSubKey(shellIcons).GetValue("29"))
        Assert.Equal("Remove Shortcut Arrows From Shortcut Icons", form.removeshortarrows.Text)
    End Sub

    <Fact>
    Public Sub ClearRecentListItemsRemovesUsage()
        ' Seeding a value under Apps ensures that the whole Usage key, not just the value, is
        ' expected to be deleted.
        Registry.CurrentUser.CreateSubKey("Control Panel\Usage\Apps").SetValue("Count", 3)
        Dim form = StartTests.ShowApp()
        StartTests.ClickLink(form.sideadditional)
        form.TabControl1.SelectedTab = form.additionmetro
        form.clearrecentlistitems.PerformClick()
        Assert.Null(Registry.CurrentUser.OpenSubKey("Control Panel\Usage"))
        form.Dispose()
    End Sub

    <Fact>
    Public Sub RecoveryAndSystemFileCheckerRunTheirCommands()
        Dim form = StartTests.ShowApp()
        Dim log = Environment.GetEnvironmentVariable("COMMANDS_LOG")
        form.sfcscan.PerformClick()
        ' The sfc line is present at once, while the recovery command may be logged later, so the
        ' log is polled every 100 ms for up to 10 seconds.
        Assert.Equal({"sfc /scannow"}, IO.File.ReadAllLines(log))
        form.recovery.PerformClick()
        Dim waited = Stopwatch.StartNew()
        While IO.File.ReadAllLines(log).Length < 2 AndAlso waited.ElapsedMilliseconds < 10000
            Threading.Thread.Sleep(100)
        End While
        Assert.Equal({"sfc /scannow", "control /name Microsoft.Recovery"}, IO.File.ReadAllLines(log))
        form.Dispose()
    End Sub

    <Fact>
    Public Sub UserAccountControlSettingsFailsQuietly()
        Dim form = StartTests.ShowApp()
        StartTests.ClickLink(form.sideuser)
        form.Button6.PerformClick()
        Assert.False(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub WebLinksOpenTheirPages()
        ' No browser can be had here, so each click ends in Process.Start's failure to open the page.
        Dim form = StartTests.ShowApp()
        StartTests.ClickLink(form.sideabout)
        For Each link In {form.LinkLabel1, form.LinkLabel2, form.LinkLabel3, form.LinkLabel5, form.LinkLabel6}
            ' ClickLink invokes the handler by reflection, so the Win32Exception from the failed
            ' launch arrives wrapped in TargetInvocationException.
            Dim failure = Assert.Throws(Of Reflection.TargetInvocationException)(Sub() StartTests.ClickLink(link))
            Assert.IsType(Of ComponentModel.Win32Exception)(failure.InnerException)
        Next
        Dim onClick = GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        ' The label and the picture box open pages through Click, so they are expected to fail the
        ' same way.
        For Each clickable As Control In {form.Label21, form.PictureBox3}
            Dim failure = Assert.Throws(Of Reflection.TargetInvocationException)(Function() onClick.Invoke(clickable, {EventArgs.Empty}))
            Assert.IsType(Of ComponentModel.Win32Exception)(failure.InnerException)
        Next
    End Sub

    Private Shared Function CheckForUpdates(served As String) As List(Of String)
        IO.File.WriteAllText(Environment.GetEnvironmentVariable("UPDATE_SITE_FILE"), served)
        Dim form = StartTests.ShowApp()
        StartTests.ClickLink(form.sideabout)
        ' The answering timer must be armed before the click, because the modal box blocks
        ' ClickLink until it is closed; No declines any offer.
        Dim texts = StartTests.AnswerMessageBoxes(DialogResult.No)
        StartTests.ClickLink(form.LinkLabel4)
        form.Dispose()
        Return texts
    End Function

    <Fact>
    Public Sub CheckForUpdatesFindsTheSameVersion()
        ' The program compares with the version of the process's entry assembly: here the test runner's.
        Dim running = Reflection.Assembly.GetEntryAssembly().GetName().Version.ToString()
        ' A served version equal to the running one yields exactly one message.
        Assert.Equal({"You're already on up-to-date version!"}, CheckForUpdates(running))
    End Sub

    <Fact>
    Public Sub CheckForUpdatesOffersANewerVersion()
        Dim texts = CheckForUpdates("3.1.0.0")
        Assert.Equal(1, texts.Count)
        ' StartsWith is used because the message continues after its first sentence.
        Assert.StartsWith("Ultimate Windows Tweaker 3.1.0.0 is available for download!", texts(0))
    End Sub

End Class
