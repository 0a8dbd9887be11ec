Imports Microsoft.Win32
Imports Ultimate_Windows_Tweaker

''' <summary>
''' Checks the registry in both directions. Values seeded before ShowApp must appear in the controls
''' once the window has loaded. Values set in controls must be written when Button1 is clicked. The
''' third test follows the autorestart path: when it is unchecked, the setting is saved as "0" and
''' the tray balloon shows without Timer1. The shared path fields keep the key names identical
''' between the seeding and the assertions.
''' </summary>
Public Class RegistryTests

    ''' <summary>
    ''' Ends with a backslash, so a service name is appended directly, as in Services &amp;
    ''' "wuauserv".
    ''' </summary>
    Private Shared ReadOnly Services As String = "SYSTEM\CurrentControlSet\Services\"
    Private Shared ReadOnly MemoryManagement As String = "SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management"
    Private Shared ReadOnly Explorer As String = "Software\Microsoft\Windows\CurrentVersion\Explorer"
    Private Shared ReadOnly IEMain As String = "Software\Microsoft\Internet Explorer\Main"
    Private Shared ReadOnly ScriptHost As String = "SOFTWARE\Microsoft\Windows Script Host\Settings"

    <Fact>
    Public Sub OpeningTheWindowShowsTheRegistry()
        ' Seeding must come before ShowApp, since the controls are expected to reflect the
        ' registry as it is when the window loads.
        Registry.LocalMachine.OpenSubKey(MemoryManagement, True).SetValue("ClearPageFileAtShutdown", 1, RegistryValueKind.DWord)
        Registry.LocalMachine.OpenSubKey(Services & "wuauserv", True).SetValue("Start", 4, RegistryValueKind.DWord)
        Registry.LocalMachine.OpenSubKey(Services & "WSearch", True).SetValue("Start", 4, RegistryValueKind.DWord)
        Registry.CurrentUser.OpenSubKey(IEMain, True).SetValue("Friendly http errors", "yes")
        ' CreateSubKey is used because the Policies\System key may not exist yet; it opens an
        ' existing key or creates one, writable either way.
        Registry.LocalMachine.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Policies\System").SetValue("DisableCAD", 0, RegistryValueKind.DWord)
        ' A value of 4 is expected to appear as "Before Labels" in ComboBox3.
        Registry.CurrentUser.OpenSubKey(Explorer, True).SetValue("ShowDriveLettersFirst", 4, RegistryValueKind.DWord)
        ' Stored as the string "5000", yet it must reach the slider as the number 5000 and the
        ' partner text as "5000".
        Registry.CurrentUser.OpenSubKey("Control Panel\Desktop", True).SetValue("WaitToKillAppTimeout", "5000")
        Registry.LocalMachine.OpenSubKey(Services & "LanmanServer\Parameters", True).SetValue("AutoShareServer", 0, RegistryValueKind.DWord)
        Dim form = StartTests.ShowApp()
        Assert.True(form.disabledefaultadminand.Checked)
        Assert.True(form.delpagefile.Checked)
        Assert.True(form.disablewinupdate.Checked)
        Assert.True(form.turnoffsearchindexer.Checked)
        ' Spooler and script debugging are not seeded, so these boxes stay unchecked, which shows
        ' that the loading does not tick every box.
        Assert.False(form.disableprinterspool.Checked)
        Assert.True(form.showhttpserror.Checked)
        Assert.False(form.disablescriptdebug.Checked)
        Assert.True(form.disablecad.Checked)
        Assert.Equal("Before Labels", form.ComboBox3.Text)
        Assert.Equal(5000, form.firstbar.Value)
        Assert.Equal("5000", form.first.Text)
    End Sub

    <Fact>
    Public Sub ApplyWritesTheForm()
        ' SetValue with an Integer and no kind stores a DWord.
        Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Policies\WindowsUpdate").SetValue("DisableWindowsUpdateAccess", 1)
        Registry.LocalMachine.OpenSubKey(ScriptHost, True).SetValue("Enabled", 1, RegistryValueKind.DWord)
        ' Seeding this value makes showdesktopback load checked; it is unchecked below and its
        ' value must then be gone.
        Registry.CurrentUser.OpenSubKey(Explorer & "\Accent", True).SetValue("MotionAccentId_v1.00", 219, RegistryValueKind.DWord)
        Dim form = StartTests.ShowApp()
        Assert.True(form.showdesktopback.Checked)
        form.showdesktopback.Checked = False
        form.disablewinscripthost.Checked = False
        form.disabledefaultadminand.Checked = True
        form.disablewinupdate.Checked = True
        form.showhttpserror.Checked = True
        form.checkexecsign.Checked = False
        form.delpagefile.Checked = True
        form.removecomplete.Checked = False
        form.ComboBox2.Text = "Never Group"
        form.halfmb.Checked = True
        ' Selecting a tweak page makes Button1 visible, so PerformClick takes effect.
        StartTests.ClickLink(form.sidecustomiza)
        form.Button1.PerformClick()
        Assert.Equal(1, Registry.CurrentUser.OpenSubKey("Software\Ultimate Windows Tweaker").GetValue("Applied"))
        Assert.Equal(4, Registry.LocalMachine.OpenSubKey(Services & "wuauserv").GetValue("Start"))
        ' disableprinterspool was left unchecked, so Spooler's Start is expected to be 2.
        Assert.Equal(2, Registry.LocalMachine.OpenSubKey(Services & "Spooler").GetValue("Start"))
        Assert.Equal("yes", Registry.CurrentUser.OpenSubKey(IEMain).GetValue("Friendly http errors"))
        Assert.Equal("no", Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Download").GetValue("CheckExeSignatures"))
        Assert.Equal(1, Registry.LocalMachine.OpenSubKey(MemoryManagement).GetValue("ClearPageFileAtShutdown"))
        Assert.Null(Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Policies\WindowsUpdate").GetValue("DisableWindowsUpdateAccess"))
        Assert.Equal(2, Registry.CurrentUser.OpenSubKey(Explorer & "\Advanced").GetValue("TaskbarGlomLevel"))
        ' halfmb gives 512, against the 1024 that the defaults test expects.
        Assert.Equal(512, Registry.LocalMachine.OpenSubKey(MemoryManagement).GetValue("SecondLevelDataCache"))
        ' disablewinscripthost was unchecked, so Enabled stays 1.
        Assert.Equal(1, Registry.LocalMachine.OpenSubKey(ScriptHost).GetValue("Enabled"))
        Assert.Null(Registry.CurrentUser.OpenSubKey(Explorer & "\Accent").GetValue("MotionAccentId_v1.00"))
        ' AutoShareServer stays 0, matching disabledefaultadminand checked.
        Assert.Equal(0, Registry.LocalMachine.OpenSubKey(Services & "LanmanServer\Parameters").GetValue("AutoShareServer"))
        ' With autorestart checked the shell is restarted, then Timer1 shows the "You're done!" balloon.
        Assert.True(form.Timer1.Enabled)
        form.Dispose()
    End Sub

    <Fact>
    Public Sub ApplyWithoutShellRestartShowsTheBalloonAtOnce()
        Dim form = StartTests.ShowApp()
        StartTests.ClickLink(form.sideadditional)
        form.autorestart.Checked = False
        form.Button1.PerformClick()
        ' The setting is stored as the string "0", not as a DWord.
        Assert.Equal("0", Registry.CurrentUser.OpenSubKey("Software\Ultimate Windows Tweaker").GetValue("autorestart"))
        ' Timer1 stays off, unlike the autorestart run, and the tray icon is already visible.
        Assert.False(form.Timer1.Enabled)
        Assert.True(form.NotifyIcon1.Visible)
        form.Dispose()
    End Sub

End Class
