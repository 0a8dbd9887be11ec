Partial Public Class App1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Applies every control on the form to the registry in one pass, in the fixed order below.
    ''' Each setting is written in both states. A checked box sets its value; an unchecked box
    ''' deletes it or writes the opposite value. The registry therefore follows the whole form, not
    ''' only what changed. The exceptions are the script host value, written only when checked,
    ''' and the start background value, deleted only when it holds the 219 that a checked box
    ''' writes. Where two blocks write the same value, the later one wins. Keys reached
    ''' only through OpenSubKey must already exist: OpenSubKey returns Nothing for a missing key,
    ''' and the next chained call then throws. Only CreateSubKey makes a missing key. Writes under
    ''' LocalMachine and ClassesRoot need write access to those hives and throw without it.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' From here to the end of the method, any statement that throws is skipped and execution
        ' continues with the statement after it. This keeps one missing key, denied write or bad
        ' text box value from stopping the remaining settings. It also means no failure is
        ' reported: the shell restart or completion notice at the end runs either way. When the
        ' condition of an If throws, the next statement is the first one inside its Then block, so
        ' that branch runs.
        On Error Resume Next
        ' Written on every apply before any setting. SetValue with an Integer stores a DWORD, and
        ' CreateSubKey reopens the key when it already exists.
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).CreateSubKey("Ultimate Windows Tweaker").SetValue("Applied", 1)
        ' The disablewinscripthost box is read twice in this method. This first block uses it to
        ' set or remove DisableAutoUpdate under the WindowsMediaPlayer policy key. The later
        ' block, further down, uses it for the Windows Script Host Enabled value. Changing what
        ' this box controls therefore means looking at both places.
        If disablewinscripthost.Checked = True Then
            ' SOFTWARE\Policies\Microsoft is opened with OpenSubKey and must already exist; only
            ' the WindowsMediaPlayer level below it is created on demand. The Integer 1 with the
            ' DWord kind is stored as a 32-bit value, and it stays there until an apply with the
            ' box unchecked deletes it.
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Policies\Microsoft", True).CreateSubKey("WindowsMediaPlayer").SetValue("DisableAutoUpdate", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            ' With False, DeleteValue does nothing when the value is already absent. Unchecking a
            ' box that was never applied therefore throws nothing here; the same holds for every
            ' DeleteValue call below.
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Policies\Microsoft", True).CreateSubKey("WindowsMediaPlayer").DeleteValue("DisableAutoUpdate", False)
        End If
        'Integrate Ultimate Windows Tweaker into desktop background context menu
        If integratetodesktop.Checked = True Then
            ' The two ClassesRoot writes in this branch each reopen DesktopBackground and Shell
            ' from the root instead of sharing one key object. A failure in either one, such as no
            ' write access to ClassesRoot, is skipped on its own. The Icon value can therefore be
            ' written while the command subkey is not, or the other way round, and the context
            ' flag below is written in any case.
            On Error Resume Next
            ' The verb gets an Icon value and a command subkey. Both are rewritten from
            ' Application.ExecutablePath on every apply, so they point at wherever the program
            ' currently runs from.
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground", True).OpenSubKey("Shell", True).CreateSubKey("Ultimate Windows Tweaker").SetValue("Icon", Application.ExecutablePath, Microsoft.Win32.RegistryValueKind.String)
            ' The command line is the executable path alone, with no arguments, so choosing the
            ' entry starts this program again. CreateSubKey is used at both levels. The verb key
            ' and its command subkey are therefore made on the first apply and simply reopened on
            ' later ones.
            On Error Resume Next
            ' A value name of "" sets the key's default value, which holds the command line the
            ' shell runs.
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground", True).OpenSubKey("Shell", True).CreateSubKey("Ultimate Windows Tweaker").CreateSubKey("command").SetValue("", Application.ExecutablePath, Microsoft.Win32.RegistryValueKind.String)
            ' The context flag lives in the program's own CurrentUser key, next to the Applied and
            ' autorestart values. Each statement here fails independently, so the flag records the
            ' box state even when the ClassesRoot writes above did not succeed.
            On Error Resume Next
            ' Stored as the string "1" or "0", not a DWORD, in both branches.
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).CreateSubKey("Ultimate Windows Tweaker").SetValue("context", "1")

        Else
            ' Deleting the whole verb tree removes the Icon value and the command subkey together,
            ' so no half-built entry is left under Shell. DesktopBackground and Shell are opened,
            ' not created, so if either one is missing the chained call fails before any delete is
            ' attempted.
            On Error Resume Next
            ' The one-argument DeleteSubKeyTree throws when the entry is absent. That throw is
            ' skipped and the "context" flag below is still written.
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground", True).OpenSubKey("Shell", True).DeleteSubKeyTree("Ultimate Windows Tweaker")
            On Error Resume Next
            ' Written even when the delete above did nothing, so the stored flag follows the
            ' checkbox rather than whether an entry was actually removed.
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).CreateSubKey("Ultimate Windows Tweaker").SetValue("context", "0")
        End If
        'Remove Shortcut Prefix
        Dim ByteCode = "00000000"
        ' The upper bound is Length \ 2 - 1, so the eight-character string gives a four-byte array
        ' with indexes 0 to 3. The string must hold an even number of hex digits; an odd last
        ' digit is never read.
        Dim Bytes(ByteCode.Length \ 2 - 1) As Byte
        ' For eight characters the loop runs i = 0, 2, 4, 6. Stopping at Length - 3 still reaches
        ' the last pair, since Substring(6, 2) reads characters 6 and 7. Each pair lands at index
        ' i \ 2.
        For i As Integer = 0 To ByteCode.Length - 3 Step 2
            ' AllowHexSpecifier parses the pair as hexadecimal digits with no prefix; a non-hex
            ' character throws.
            Bytes(i \ 2) = Byte.Parse(ByteCode.Substring(i, 2), System.Globalization.NumberStyles.AllowHexSpecifier)
        Next
        ' Same conversion as above for the second string. Both arrays are built on every apply,
        ' whichever one the checkbox selects.
        Dim RevertCode = "19000000"
        Dim RevertBytes(RevertCode.Length \ 2 - 1) As Byte
        For i As Integer = 0 To RevertCode.Length - 3 Step 2
            ' If this hex text is ever changed to include a pair that is not valid hex, Byte.Parse
            ' throws for that pair alone. The assignment is then skipped and that element keeps
            ' the 0 every new Byte array starts with, while the remaining pairs are still parsed
            ' and the Link value is still written.
            RevertBytes(i \ 2) = Byte.Parse(RevertCode.Substring(i, 2), System.Globalization.NumberStyles.AllowHexSpecifier)
        Next
        ' The chosen array is written as REG_BINARY over the existing Link value. Neither branch
        ' deletes it, so the value always ends up present.
        If removeshortc.Checked = True Then
            ' The CurrentUser Explorer key is opened, not created, so it must exist. SetValue with
            ' the Binary kind stores the array's bytes in index order, so element 0 becomes the
            ' first byte of the stored value.
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).SetValue("Link", Bytes, Microsoft.Win32.RegistryValueKind.Binary)
        Else
            ' Both branches write the same Link name with the Binary kind, so only the byte
            ' contents differ between the two states.
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).SetValue("Link", RevertBytes, Microsoft.Win32.RegistryValueKind.Binary)
        End If
        'Clear page file on shutdown
        If delpagefile.Checked = True Then
            ' Every level from SYSTEM down to Memory Management is opened one at a time and never
            ' created. The same chain is walked again for SecondLevelDataCache near the end of the
            ' method and, one level deeper, for PrefetchParameters. A problem opening this path
            ' therefore affects those settings too.
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Control", True).OpenSubKey("Session Manager", True).OpenSubKey("Memory Management", True).SetValue("ClearPageFileAtShutdown", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            ' Unchecking removes ClearPageFileAtShutdown rather than writing 0, so after this
            ' apply the value is simply absent from Memory Management.
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Control", True).OpenSubKey("Session Manager", True).OpenSubKey("Memory Management", True).DeleteValue("ClearPageFileAtShutdown", False)
        End If
        ' Written only when disablewinscripthost is checked; unchecked leaves the value as it is.
        ' SetValue converts the string "0" to the DWORD 0.
        If disablewinscripthost.Checked = True Then
            ' After an unchecked apply, the earlier media player block has removed
            ' DisableAutoUpdate, while any Enabled value written here by a previous checked apply
            ' is still in place. Windows Script Host and Settings are opened, not created, so
            ' where either is missing this write is skipped.
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows Script Host", True).OpenSubKey("Settings", True).SetValue("Enabled", "0", Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' The wuauserv service key is opened by its full path with OpenSubKey and is never
        ' created. On a system without it, the Start write throws and is skipped. The same holds
        ' for every service block in this method: Spooler, SysMain, wscsvc, TabletInputService,
        ' W32Time and WSearch.
        If disablewinupdate.Checked = True Then
            ' In a service's Start value, 4 marks it disabled and 2 automatic start. Unchecked
            ' always writes 2, whatever the start type was before. Writing the value does not stop
            ' or start the running service.
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Services\wuauserv", True).SetValue("Start", 4, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Services\wuauserv", True).SetValue("Start", 2, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        If disableprinterspool.Checked = True Then
            ' Same Start mapping: 4 when checked, 2 otherwise.
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Services\Spooler", True).SetValue("Start", 4, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Services\Spooler", True).SetValue("Start", 2, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        If disablesuperfe.Checked = True Then
            ' Same Start mapping: 4 when checked, 2 otherwise.
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Services\SysMain", True).SetValue("Start", 4, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Services\SysMain", True).SetValue("Start", 2, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' Policies and WindowsUpdate are created level by level under the CurrentUser
        ' CurrentVersion key, so only CurrentVersion itself must exist. The unchecked branch runs
        ' the same CreateSubKey chain before deleting. It can therefore leave empty
        ' Policies\WindowsUpdate keys behind even when no value was ever set there.
        If removecomplete.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("WindowsUpdate").SetValue("DisableWindowsUpdateAccess", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("WindowsUpdate").DeleteValue("DisableWindowsUpdateAccess", False)
        End If
        ' Both branches create WindowsUpdate and AU under the machine Windows policy key if they
        ' are missing. An unchecked apply therefore also leaves those keys in place; only
        ' NoAutoRebootWithLoggedOnUsers itself is added or removed.
        If disableautorestartaf.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Policies\Microsoft\Windows", True).CreateSubKey("WindowsUpdate").CreateSubKey("AU").SetValue("NoAutoRebootWithLoggedOnUsers", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("Software\Policies\Microsoft\Windows", True).CreateSubKey("WindowsUpdate").CreateSubKey("AU").DeleteValue("NoAutoRebootWithLoggedOnUsers", False)
        End If
        ' NoWindowsUpdate goes into the CurrentUser Policies\Explorer key, which many later blocks
        ' also write to. This CreateSubKey chain is one of several in the method that make sure
        ' that key exists.
        If disablewinupdates.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("Explorer").SetValue("NoWindowsUpdate", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            ' Unchecked deletes only the NoWindowsUpdate value. The Policies\Explorer key stays,
            ' because other settings in this method share it.
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("Explorer").DeleteValue("NoWindowsUpdate", False)
        End If
        ' AutoCheckSelect is written as 1 or 0 in both states rather than deleted, so the value is
        ' present after any apply. Advanced is created here if absent. Several later blocks open
        ' the same Explorer\Advanced key by full path with OpenSubKey and rely on it already
        ' existing.
        If enablecheckbox.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("Advanced").SetValue("AutoCheckSelect", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("Advanced").SetValue("AutoCheckSelect", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' PersistBrowsers follows the set-or-delete pattern: checked writes 1, and unchecked
        ' removes the value instead of writing 0.
        If restorelastopened.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("Advanced").SetValue("PersistBrowsers", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("Advanced").DeleteValue("PersistBrowsers", False)
        End If
        ' NoEntireNetwork lives in LocalMachine rather than CurrentUser, so this block needs write
        ' access to that hive. Network is created on demand in both branches.
        If hideentire.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Policies", True).CreateSubKey("Network").SetValue("NoEntireNetwork", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            ' Unchecked still creates Network if it is missing, and only then deletes
            ' NoEntireNetwork from it.
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Policies", True).CreateSubKey("Network").DeleteValue("NoEntireNetwork", False)
        End If
        If disabledefaultadminand.Checked = True Then
            ' AutoShareWks is written again further down by the disableadminshares box, and that
            ' later write always wins. Only AutoShareServer keeps the value chosen here.
            ' CreateSubKey makes LanmanServer\Parameters if absent, and the later OpenSubKey-only
            ' writes to that key rely on it.
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Services", True).CreateSubKey("LanmanServer").CreateSubKey("Parameters").SetValue("AutoShareWks", 0, Microsoft.Win32.RegistryValueKind.DWord)
            ' AutoShareServer is written only by this block, so its final state follows
            ' disabledefaultadminand directly: 0 when checked, and removed when unchecked.
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Services", True).CreateSubKey("LanmanServer").CreateSubKey("Parameters").SetValue("AutoShareServer", 0, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            ' This delete is later followed by the disableadminshares block, which writes
            ' AutoShareWks as 0 or 1 in both of its branches. Whenever that later write succeeds,
            ' the value is present again by the end of the apply.
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Services", True).CreateSubKey("LanmanServer").CreateSubKey("Parameters").DeleteValue("AutoShareWks", False)
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Services", True).CreateSubKey("LanmanServer").CreateSubKey("Parameters").DeleteValue("AutoShareServer", False)
        End If
        ' Internet Settings is opened here, not created. The CreateSubKey for Internet Settings
        ' comes much later in the method. On a first apply where that key is missing, it does not
        ' help this write, which is then skipped.
        If setglobalnetworkoff.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Internet Settings", True).SetValue("GlobalUserOffline", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            ' Unchecked deletes GlobalUserOffline rather than writing 0.
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Internet Settings", True).DeleteValue("GlobalUserOffline", False)
        End If

        ' Lsa is reached through CreateSubKey, so it exists after this block whenever the write
        ' succeeds. The RestrictAnonymous block near the end opens Lsa with OpenSubKey only and
        ' relies on this. Checked writes LmCompatibilityLevel = 1; unchecked deletes it.
        If enablentlm2.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("System\CurrentControlSet\Control", True).CreateSubKey("Lsa").SetValue("LmCompatibilityLevel", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("System\CurrentControlSet\Control", True).CreateSubKey("Lsa").DeleteValue("LmCompatibilityLevel", False)
        End If
        ' Both branches create Policies\System under the machine CurrentVersion key if it is
        ' missing. Later blocks that open that key by full path, such as
        ' EnableFirstLogonAnimation, NoDispCPL and EnableLUA, depend on it existing.
        If disablecad.Checked = True Then
            ' Inverted: the checked box writes DisableCAD = 0, and the unchecked box writes 1.
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("System").SetValue("DisableCAD", 0, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("System").SetValue("DisableCAD", 1, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' AppHost is created under the CurrentUser CurrentVersion key. Checked writes
        ' EnableWebContentEvaluation = 1; unchecked removes the value instead of writing 0.
        If turnonsmartscreenfilterstore.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion", True).CreateSubKey("AppHost").SetValue("EnableWebContentEvaluation", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion", True).CreateSubKey("AppHost").DeleteValue("EnableWebContentEvaluation", False)
        End If
        ' CredUI is created if absent. DisablePasswordReveal is written as 1 or 0 in both states,
        ' so the value stays present after the first apply.
        If disablepasswordreveal.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Policies\Microsoft\Windows", True).CreateSubKey("CredUI").SetValue("DisablePasswordReveal", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Policies\Microsoft\Windows", True).CreateSubKey("CredUI").SetValue("DisablePasswordReveal", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' Personalization under the machine Windows policy key is created here. The disablelockscr
        ' block later writes NoLockScreen into this same key.
        If disablechangingstart.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Policies\Microsoft\Windows", True).CreateSubKey("Personalization").SetValue("NoChangingStartMenuBackground", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Policies\Microsoft\Windows", True).CreateSubKey("Personalization").SetValue("NoChangingStartMenuBackground", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' Directory\Shell\cmd and Drive\Shell\cmd are opened, not created. If either verb key is
        ' missing, only the statement for that key fails and the other is still updated.
        If addopencommand.Checked = True Then
            ' Removing Extended shows these verbs on a normal right-click. The other branch sets
            ' an empty Extended value, so they appear only with Shift held.
            My.Computer.Registry.ClassesRoot.OpenSubKey("Directory\Shell\cmd", True).DeleteValue("Extended", False)
            My.Computer.Registry.ClassesRoot.OpenSubKey("Drive\Shell\cmd", True).DeleteValue("Extended", False)
        Else
            My.Computer.Registry.ClassesRoot.OpenSubKey("Directory\Shell\cmd", True).SetValue("Extended", "", Microsoft.Win32.RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey("Drive\Shell\cmd", True).SetValue("Extended", "", Microsoft.Win32.RegistryValueKind.String)
        End If
        If addmoveto.Checked = True Then
            ' CreateSubKey opens the key when it already exists. The second call reaches the same
            ' key and sets its default value to the handler's class ID.
            My.Computer.Registry.ClassesRoot.OpenSubKey("AllFileSystemObjects\shellex\ContextMenuHandlers", True).CreateSubKey("MoveToFolder")
            My.Computer.Registry.ClassesRoot.OpenSubKey("AllFileSystemObjects\shellex\ContextMenuHandlers", True).CreateSubKey("MoveToFolder").SetValue("", "{C2FBB631-2971-11D1-A18C-00C04FD75D13}", Microsoft.Win32.RegistryValueKind.String)
        Else
            ' False makes the deletion silent when the key is absent.
            My.Computer.Registry.ClassesRoot.OpenSubKey("AllFileSystemObjects\shellex\ContextMenuHandlers", True).DeleteSubKeyTree("MoveToFolder", False)
        End If
        ' This follows the same two-step pattern as MoveToFolder: the handler key is made, then
        ' its default value is set to a class ID. Unchecked removes the CopyToFolder key and
        ' anything below it.
        If addcopyto.Checked = True Then
            My.Computer.Registry.ClassesRoot.OpenSubKey("AllFileSystemObjects\shellex\ContextMenuHandlers", True).CreateSubKey("CopyToFolder")
            My.Computer.Registry.ClassesRoot.OpenSubKey("AllFileSystemObjects\shellex\ContextMenuHandlers", True).CreateSubKey("CopyToFolder").SetValue("", "{C2FBB630-2971-11D1-A18C-00C04FD75D13}", Microsoft.Win32.RegistryValueKind.String)
        Else
            My.Computer.Registry.ClassesRoot.OpenSubKey("AllFileSystemObjects\shellex\ContextMenuHandlers", True).DeleteSubKeyTree("CopyToFolder", False)
        End If
        ' The shell replaces %1 with the selected path. The doubled quotes wrap it in quotes, so a
        ' path with spaces stays one argument. && runs icacls only when takeown succeeds.
        Dim cmdstring = "cmd.exe /c takeown /f ""%1"" && icacls ""%1"" /grant administrators:F"
        If addtakeownership.Checked = True Then
            ' A verb key named RunAs makes the shell start its command elevated. An empty
            ' HasLUAShield value puts the shield on the entry. The same command goes into both the
            ' default value and IsolatedCommand. The same set of values is written for files (*)
            ' and for directories.
            My.Computer.Registry.ClassesRoot.OpenSubKey("*\Shell", True).CreateSubKey("RunAs")
            ' The verb key's default value is the text shown for the entry in the context menu.
            My.Computer.Registry.ClassesRoot.OpenSubKey("*\Shell", True).CreateSubKey("RunAs").SetValue("", "Take Ownership", Microsoft.Win32.RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey("*\Shell", True).CreateSubKey("RunAs").SetValue("HasLUAShield", "", Microsoft.Win32.RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey("*\Shell", True).CreateSubKey("RunAs").SetValue("NoWorkingDirectory", "", Microsoft.Win32.RegistryValueKind.String)
            ' The command subkey is made first. The next two lines reach it again through
            ' CreateSubKey, which opens the existing key, to set its default value and
            ' IsolatedCommand.
            My.Computer.Registry.ClassesRoot.OpenSubKey("*\Shell", True).CreateSubKey("RunAs").CreateSubKey("command")
            My.Computer.Registry.ClassesRoot.OpenSubKey("*\Shell", True).CreateSubKey("RunAs").CreateSubKey("command").SetValue("", cmdstring, Microsoft.Win32.RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey("*\Shell", True).CreateSubKey("RunAs").CreateSubKey("command").SetValue("IsolatedCommand", cmdstring, Microsoft.Win32.RegistryValueKind.String)
            ' From here, the directory entry repeats the file entry value for value. A change to
            ' one set of lines needs the same change in the other to keep the two menus alike.
            My.Computer.Registry.ClassesRoot.OpenSubKey("Directory\Shell", True).CreateSubKey("RunAs")
            My.Computer.Registry.ClassesRoot.OpenSubKey("Directory\Shell", True).CreateSubKey("RunAs").SetValue("", "Take Ownership", Microsoft.Win32.RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey("Directory\Shell", True).CreateSubKey("RunAs").SetValue("HasLUAShield", "", Microsoft.Win32.RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey("Directory\Shell", True).CreateSubKey("RunAs").SetValue("NoWorkingDirectory", "", Microsoft.Win32.RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey("Directory\Shell", True).CreateSubKey("RunAs").CreateSubKey("command")
            My.Computer.Registry.ClassesRoot.OpenSubKey("Directory\Shell", True).CreateSubKey("RunAs").CreateSubKey("command").SetValue("", cmdstring, Microsoft.Win32.RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey("Directory\Shell", True).CreateSubKey("RunAs").CreateSubKey("command").SetValue("IsolatedCommand", cmdstring, Microsoft.Win32.RegistryValueKind.String)
        Else
            ' Removes the whole RunAs verb tree under both keys, including any RunAs verb they
            ' held before this program wrote one. False keeps it silent when absent.
            My.Computer.Registry.ClassesRoot.OpenSubKey("*\Shell", True).DeleteSubKeyTree("RunAs", False)
            My.Computer.Registry.ClassesRoot.OpenSubKey("Directory\Shell", True).DeleteSubKeyTree("RunAs", False)
        End If
        ' Explorer\Advanced is opened by full path here. It exists by this point if the
        ' enablecheckbox block above created it. ShowStatusBar is written as 1 or 0 in both
        ' states.
        If showstatusbar.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", True).SetValue("ShowStatusBar", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", True).SetValue("ShowStatusBar", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        If runonstartup.Checked = True Then
            ' Windows starts programs listed under Run at logon. The UWT entry holds the
            ' executable path, and the unchecked branch removes it.
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion", True).CreateSubKey("Run").SetValue("UWT", Application.ExecutablePath, Microsoft.Win32.RegistryValueKind.String)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion", True).CreateSubKey("Run").DeleteValue("UWT", False)
        End If
        If disableaddfeatures.Checked = True Then
            ' CreateSubKey with "Policies\Explorer" creates both levels if needed before WAU is
            ' made below them.
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies\Explorer").CreateSubKey("WAU").SetValue("Disabled", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            ' Unchecked still creates Policies\Explorer\WAU if missing before deleting Disabled,
            ' so the WAU key remains even when it is left empty.
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies\Explorer").CreateSubKey("WAU").DeleteValue("Disabled", False)
        End If
        ' Software\Policies\Microsoft\Windows under CurrentUser is opened and must exist. Both
        ' branches create its Explorer subkey, which the disableaeroshake block later opens with
        ' OpenSubKey only.
        If disablelookfor.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Policies\Microsoft\Windows", True).CreateSubKey("Explorer").SetValue("NoUseStoreOpenWith", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Policies\Microsoft\Windows", True).CreateSubKey("Explorer").DeleteValue("NoUseStoreOpenWith", False)
        End If
        ' CurrentVersion and PushNotifications are created under the CurrentUser Windows policy
        ' key. NoToastApplicationNotification is then written as 1 or 0 and is never deleted.
        If disabletoastnotify.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Policies\Microsoft\Windows", True).CreateSubKey("CurrentVersion").CreateSubKey("PushNotifications").SetValue("NoToastApplicationNotification", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Policies\Microsoft\Windows", True).CreateSubKey("CurrentVersion").CreateSubKey("PushNotifications").SetValue("NoToastApplicationNotification", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If

        ' MessageDuration takes the control's value directly as a DWORD.
        My.Computer.Registry.CurrentUser.OpenSubKey("Control Panel", True).OpenSubKey("Accessibility", True).SetValue("MessageDuration", notificationsdisplay.Value, Microsoft.Win32.RegistryValueKind.DWord)
        ' Width and height both come from scrollbarwidth and are stored as strings with a leading
        ' minus sign: a value of 17 is stored as "-17".
        My.Computer.Registry.CurrentUser.OpenSubKey("Control Panel\Desktop\WindowMetrics", True).SetValue("ScrollWidth", "-" & scrollbarwidth.Value, Microsoft.Win32.RegistryValueKind.String)
        My.Computer.Registry.CurrentUser.OpenSubKey("Control Panel\Desktop\WindowMetrics", True).SetValue("ScrollHeight", "-" & scrollbarwidth.Value, Microsoft.Win32.RegistryValueKind.String)
        ' The autorestart flag is read back by the last block of this method, which uses it to
        ' choose between restarting Explorer and showing the balloon tip. It must therefore be
        ' written before that block runs.
        If autorestart.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).CreateSubKey("Ultimate Windows Tweaker").SetValue("autorestart", "1")
        Else
            ' Writing "0" here is what sends the final block to the balloon-tip branch. If this
            ' write fails, the missing value is read as the default 1 and Explorer is restarted
            ' instead.
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).CreateSubKey("Ultimate Windows Tweaker").SetValue("autorestart", "0")
        End If
        ' Policies\System under the machine CurrentVersion key is reached through CreateSubKey
        ' once more. VerboseStatus is written as 1 or 0 rather than deleted.
        If enableverbose.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Policies", True).CreateSubKey("System").SetValue("VerboseStatus", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Policies", True).CreateSubKey("System").SetValue("VerboseStatus", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' DontUsePowerShellOnWinX is written as 1 or 0 in both states into the CurrentUser
        ' Explorer\Advanced key.
        If dontreplacecmd.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", True).SetValue("DontUsePowerShellOnWinX", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", True).SetValue("DontUsePowerShellOnWinX", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' Accent is opened, not created, in every branch here, so where it is missing each
        ' statement in this block throws and is skipped. GetValue returns an Object, and the
        ' comparison with 219 is late-bound: a stored DWORD 219 and a stored string "219" both
        ' compare equal.
        If showdesktopback.Checked = True Then
            ' SetValue converts the string "219" to the DWORD 219.
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Accent", True).SetValue("MotionAccentId_v1.00", "219", Microsoft.Win32.RegistryValueKind.DWord)
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Accent", True).GetValue("MotionAccentId_v1.00", 200) = 219 Then
            ' Reached only when the stored value equals 219. Any other number, or a missing value
            ' read back as the default 200, leaves MotionAccentId_v1.00 untouched on an unchecked
            ' apply.
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Accent", True).DeleteValue("MotionAccentId_v1.00", False)
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Accent", True).GetValue("MotionAccentId_v1.00", 200) > 219 Then
                My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Accent", True).DeleteValue("MotionAccentId_v1.00", False)
            End If
        End If

        ' StartPage is created under the CurrentUser Explorer key in both branches. DesktopFirst,
        ' MakeAllAppsDefault and OpenAtLogon are all written into it as 1 or 0.
        If listdesktopapps.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("StartPage").SetValue("DesktopFirst", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("StartPage").SetValue("DesktopFirst", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        If showtheapps.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("StartPage").SetValue("MakeAllAppsDefault", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("StartPage").SetValue("MakeAllAppsDefault", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        If gotodesktopinstead.Checked = True Then
            ' Inverted: checked writes OpenAtLogon = 0, unchecked writes 1.
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("StartPage").SetValue("OpenAtLogon", 0, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("StartPage").SetValue("OpenAtLogon", 1, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' NoNewAppAlert lives under the machine Windows policy key. Explorer there is created on
        ' demand, and unchecked removes the value.
        If disableyouhavenew.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Policies\Microsoft\Windows", True).CreateSubKey("Explorer").SetValue("NoNewAppAlert", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Policies\Microsoft\Windows", True).CreateSubKey("Explorer").DeleteValue("NoNewAppAlert", False)
        End If
        ' The CurrentUser Internet Explorer key is opened, not created, and every Internet
        ' Explorer block from here on depends on it existing. PhishingFilter below it is created
        ' if missing, and EnabledV9 is written as 1 or 0.
        If enablesmartscreen.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer", True).CreateSubKey("PhishingFilter").SetValue("EnabledV9", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer", True).CreateSubKey("PhishingFilter").SetValue("EnabledV9", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If

        ' Download is created under the Internet Explorer key in both branches. This block and the
        ' next both write into it.
        If allowrunningexec.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer", True).CreateSubKey("Download").SetValue("RunInvalidSignatures", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer", True).CreateSubKey("Download").SetValue("RunInvalidSignatures", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        If checkexecsign.Checked = True Then
            ' CheckExeSignatures is a text value: "yes" and "no" are stored as REG_SZ, unlike
            ' RunInvalidSignatures above, which is a DWORD.
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer", True).CreateSubKey("Download").SetValue("CheckExeSignatures", "yes", Microsoft.Win32.RegistryValueKind.String)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer", True).CreateSubKey("Download").SetValue("CheckExeSignatures", "no", Microsoft.Win32.RegistryValueKind.String)
        End If
        ' The CurrentUser Internet Explorer\Main key is opened by full path and is never created
        ' anywhere in this method. When Main is missing, every Main write from here on fails,
        ' Start Page included.
        If enableautoim.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).SetValue("Enable AutoImageResize", "yes", Microsoft.Win32.RegistryValueKind.String)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).SetValue("Enable AutoImageResize", "no", Microsoft.Win32.RegistryValueKind.String)
        End If
        ' DOMStorage, SmoothScroll, UseSWRender and DoNotTrack in Main are DWORDs of 1 or 0.
        ' Neighbouring Main values such as Friendly http errors are "yes" or "no" strings. Each
        ' block writes the type it already uses, so a new Main setting must pick its kind
        ' explicitly.
        If enabledom.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).SetValue("DOMStorage", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).SetValue("DOMStorage", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        If enablesomooth.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).SetValue("SmoothScroll", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).SetValue("SmoothScroll", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        If usesoftwarerendering.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).SetValue("UseSWRender", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).SetValue("UseSWRender", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' The value name contains spaces, and it is passed to SetValue exactly as written, spaces
        ' included.
        If showhttpserror.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).SetValue("Friendly http errors", "yes", Microsoft.Win32.RegistryValueKind.String)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).SetValue("Friendly http errors", "no", Microsoft.Win32.RegistryValueKind.String)
        End If
        If disablescriptdebug.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).SetValue("DisableScriptDebuggerIE", "yes", Microsoft.Win32.RegistryValueKind.String)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).SetValue("DisableScriptDebuggerIE", "no", Microsoft.Win32.RegistryValueKind.String)
        End If
        If enabledonottrac.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).SetValue("DoNotTrack", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).SetValue("DoNotTrack", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        If enablethirdparty.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).SetValue("Enable Browser Extensions", "yes", Microsoft.Win32.RegistryValueKind.String)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).SetValue("Enable Browser Extensions", "no", Microsoft.Win32.RegistryValueKind.String)
        End If
        If disablecompati.Checked = True Then
            ' Inverted: checked writes MSCompatibilityMode = 0, unchecked writes 1.
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer", True).CreateSubKey("BrowserEmulation").SetValue("MSCompatibilityMode", 0, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer", True).CreateSubKey("BrowserEmulation").SetValue("MSCompatibilityMode", 1, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' CaretBrowsing is created under Internet Explorer if absent. EnableOnStartup is written
        ' as 1 or 0 in both states, just like WarnOnClose in TabbedBrowsing below.
        If enablecaret.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer", True).CreateSubKey("CaretBrowsing").SetValue("EnableOnStartup", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer", True).CreateSubKey("CaretBrowsing").SetValue("EnableOnStartup", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        If warnonclosingmultiple.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer", True).CreateSubKey("TabbedBrowsing").SetValue("WarnOnClose", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer", True).CreateSubKey("TabbedBrowsing").SetValue("WarnOnClose", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' Suggested Sites is opened, not created, so Enabled is written only where that key
        ' already exists.
        If enablesuggeste.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Suggested Sites", True).SetValue("Enabled", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Suggested Sites", True).SetValue("Enabled", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' Makes sure the Internet Explorer\Main policy key exists. Both branches below open it
        ' with OpenSubKey, which returns Nothing for a missing key.
        My.Computer.Registry.CurrentUser.OpenSubKey("Software\Policies\Microsoft", True).CreateSubKey("Internet Explorer").CreateSubKey("Main")
        ' The policy Main key created just above is separate from the Internet Explorer\Main key
        ' used by the other browser blocks. AlwaysShowMenus is set to 1 here or deleted.
        If enablemenubar.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Policies\Microsoft\Internet Explorer\Main", True).SetValue("AlwaysShowMenus", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            ' Unchecked deletes AlwaysShowMenus; the policy Main key itself remains.
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Policies\Microsoft\Internet Explorer\Main", True).DeleteValue("AlwaysShowMenus", False)
        End If
        ' Policies\System has already been reached through CreateSubKey by the disablecad and
        ' VerboseStatus blocks, and CreateSubKey opens it again here. Checked writes
        ' EnableInstallerDetection = 1; unchecked deletes it.
        If enabledetectionof.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Policies", True).CreateSubKey("System").SetValue("EnableInstallerDetection", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Policies", True).CreateSubKey("System").DeleteValue("EnableInstallerDetection", False)
        End If

        ' FilterAdministratorToken is written as 1 or 0 in both states. The installer detection
        ' and virtualization values on either side of it are deleted when their boxes are
        ' unchecked.
        If enableadminapproval.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Policies", True).CreateSubKey("System").SetValue("FilterAdministratorToken", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Policies", True).CreateSubKey("System").SetValue("FilterAdministratorToken", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        If enablevirtualization.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Policies", True).CreateSubKey("System").SetValue("EnableVirtualization", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            ' Unchecked removes EnableVirtualization rather than writing 0.
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Policies", True).CreateSubKey("System").DeleteValue("EnableVirtualization", False)
        End If
        If disableswitching.Checked = True Then
            ' Inverted: checked writes PromptOnSecureDesktop = 0, unchecked writes 1.
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Policies", True).CreateSubKey("System").SetValue("PromptOnSecureDesktop", 0, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Policies", True).CreateSubKey("System").SetValue("PromptOnSecureDesktop", 1, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' WindowMetrics is created here if absent, because the next line opens it with OpenSubKey.
        My.Computer.Registry.CurrentUser.OpenSubKey("Control Panel\Desktop", True).CreateSubKey("WindowMetrics")
        ' The text is parsed with CDbl, multiplied by -15 and stored as a string: "4" becomes
        ' "-60". Text that is not a number makes CDbl throw, and the value is left as it was.
        My.Computer.Registry.CurrentUser.OpenSubKey("Control Panel\Desktop\WindowMetrics", True).SetValue("PaddedBorderWidth", CDbl(changewindowpaddingsize.Text) * -15, Microsoft.Win32.RegistryValueKind.String)
        If disableaerosnap.Checked = True Then
            ' An Integer 0 or 1 with the String kind is stored as the text "0" or "1".
            My.Computer.Registry.CurrentUser.OpenSubKey("Control Panel\Desktop", True).SetValue("WindowArrangementActive", 0, Microsoft.Win32.RegistryValueKind.String)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Control Panel\Desktop", True).SetValue("WindowArrangementActive", 1, Microsoft.Win32.RegistryValueKind.String)
        End If
        ' SeparateProcess and LastActiveClick in Explorer\Advanced follow the set-or-delete
        ' pattern: 1 when checked, removed when unchecked.
        If launchfoldersina.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", True).SetValue("SeparateProcess", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", True).DeleteValue("SeparateProcess", False)
        End If
        If lastactivewindow.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", True).SetValue("LastActiveClick", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", True).DeleteValue("LastActiveClick", False)
        End If
        ' Software\Policies\Microsoft\Windows\Explorer is opened here, not created. It exists by
        ' this point when the disablelookfor block above has created it with CreateSubKey.
        If disableaeroshake.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Policies\Microsoft\Windows\Explorer", True).SetValue("NoWindowMinimizingShortcuts", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Policies\Microsoft\Windows\Explorer", True).DeleteValue("NoWindowMinimizingShortcuts", False)
        End If
        If disablesmooth.Checked = True Then
            ' This SmoothScroll lives under Control Panel\Desktop, a different key from the
            ' Internet Explorer SmoothScroll set earlier. Here checked writes 0.
            My.Computer.Registry.CurrentUser.OpenSubKey("Control Panel\Desktop", True).SetValue("SmoothScroll", 0, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Control Panel\Desktop", True).SetValue("SmoothScroll", 1, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' Creates Policies\Explorer if absent, so the OpenSubKey calls below, and the later ones
        ' to the same key, find it.
        My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Policies", True).CreateSubKey("Explorer")
        ' NoPreviewPane is written as 1 or 0 in both states. The key opened here by full path is
        ' the one made by the CreateSubKey just before this block.
        If hidepreviewpane.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", True).SetValue("NoPreviewPane", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", True).SetValue("NoPreviewPane", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' Inverted: checked writes FullRowSelect = 0, and unchecked writes 1.
        If disablefullrowsel.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", True).SetValue("FullRowSelect", 0, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", True).SetValue("FullRowSelect", 1, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' SetValue converts the text to a DWORD, so "96" stores 96. Empty or non-numeric text
        ' throws, and LogPixels keeps its previous value.
        My.Computer.Registry.CurrentUser.OpenSubKey("Control Panel\Desktop", True).SetValue("LogPixels", dpiscale.Text, Microsoft.Win32.RegistryValueKind.DWord)
        ' LogonUI\UserSwitch under the machine Authentication key is opened, not created, so the
        ' write is skipped where that key is absent.
        If enableuserswitching.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Authentication\LogonUI\UserSwitch", True).SetValue("Enabled", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Authentication\LogonUI\UserSwitch", True).SetValue("Enabled", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' The four slider values are stored as DWORDs exactly as read from the controls.
        My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\ImmersiveShell\Grid", True).SetValue("Launcher_SessionLogin_IndividualTower_Offset", lefttoright.Value, Microsoft.Win32.RegistryValueKind.DWord)
        My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\ImmersiveShell\Grid", True).SetValue("Launcher_SessionLogin_Tower_Offset", righttoleft.Value, Microsoft.Win32.RegistryValueKind.DWord)
        My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\ImmersiveShell\Grid", True).SetValue("Launcher_SessionLogin_IconText_Offset", usernameslide.Value, Microsoft.Win32.RegistryValueKind.DWord)
        My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\ImmersiveShell\Grid", True).SetValue("Launcher_SessionLogin_Icon_Offset", userpictureslide.Value, Microsoft.Win32.RegistryValueKind.DWord)
        ' ImmersiveShell\Grid is opened, not created, both for the four offsets above and for this
        ' flag. All five Grid writes are therefore skipped together when that key is missing.
        If playstartanimation.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\ImmersiveShell\Grid", True).SetValue("Launcher_SessionLoginAnimation_OnShow", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\ImmersiveShell\Grid", True).SetValue("Launcher_SessionLoginAnimation_OnShow", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' Creates Internet Settings if absent; both branches below open it with OpenSubKey.
        My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion", True).CreateSubKey("Internet Settings")
        If speedupie.Checked = True Then
            ' "10" is converted to the DWORD 10. The unchecked branch removes the value instead of
            ' writing a number.
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Internet Settings", True).SetValue("MaxConnectionsPer1_0Server", "10", Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Internet Settings", True).DeleteValue("MaxConnectionsPer1_0Server", False)
        End If
        ' The text box content is stored as typed; an empty box writes an empty string.
        My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).SetValue("Start Page", homepage.Text, Microsoft.Win32.RegistryValueKind.String)
        ' MINIE is created first because both branches open it with OpenSubKey.
        My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer", True).CreateSubKey("MINIE")
        ' ShowTabsBelowAddressBar is written as 1 or 0 into the MINIE key created just above.
        If showtabsbelowaddress.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\MINIE", True).SetValue("ShowTabsBelowAddressBar", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\MINIE", True).SetValue("ShowTabsBelowAddressBar", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' UseClearType, NotifyDownloadComplete, Autohide and Fullscreen are all "yes" or "no"
        ' strings in the CurrentUser Internet Explorer\Main key.
        If usecleartype.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).SetValue("UseClearType", "yes", Microsoft.Win32.RegistryValueKind.String)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).SetValue("UseClearType", "no", Microsoft.Win32.RegistryValueKind.String)
        End If
        If notifywhendownloadcompletes.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).SetValue("NotifyDownloadComplete", "yes", Microsoft.Win32.RegistryValueKind.String)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).SetValue("NotifyDownloadComplete", "no", Microsoft.Win32.RegistryValueKind.String)
        End If
        If autohidetabbar.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).SetValue("Autohide", "yes", Microsoft.Win32.RegistryValueKind.String)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).SetValue("Autohide", "no", Microsoft.Win32.RegistryValueKind.String)
        End If
        If loadinfullscreen.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).SetValue("Fullscreen", "yes", Microsoft.Win32.RegistryValueKind.String)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).SetValue("Fullscreen", "no", Microsoft.Win32.RegistryValueKind.String)
        End If
        ' Zone 3 is created if absent because the two settings below open it with OpenSubKey. For
        ' each value name, checked writes 3 and unchecked writes 0.
        My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Internet Settings", True).CreateSubKey("Zones").CreateSubKey("3")
        ' The names 1402 and 1400 are passed as strings, so they are value names inside zone 3,
        ' not numbers. The zone key itself was made just above.
        If disablescriptingofjava.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Internet Settings\Zones\3", True).SetValue("1402", 3, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Internet Settings\Zones\3", True).SetValue("1402", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        If disableactivescripting.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Internet Settings\Zones\3", True).SetValue("1400", 3, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Internet Settings\Zones\3", True).SetValue("1400", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' Cache is created first for the same reason. Checked writes Persistent = 0, unchecked
        ' writes 1.
        My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Internet Settings", True).CreateSubKey("Cache")
        If clearcacheon.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Internet Settings\Cache", True).SetValue("Persistent", 0, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Internet Settings\Cache", True).SetValue("Persistent", 1, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' CreateSubKey accepts a multi-level path and makes every missing level. The EdgeUi
        ' branches below then open it with OpenSubKey.
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("ImmersiveShell\EdgeUi")
        If showcharms.Checked = True Then
            ' Inverted: checked writes DisableTRCorner = 0. The same holds for DisableTLCorner
            ' below.
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("ImmersiveShell\EdgeUi", True).SetValue("DisableTRCorner", 0, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            ' Unchecked writes DisableTRCorner = 1; the value is never deleted.
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("ImmersiveShell\EdgeUi", True).SetValue("DisableTRCorner", 1, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        If switchbtwrecentapps.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("ImmersiveShell\EdgeUi", True).SetValue("DisableTLCorner", 0, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("ImmersiveShell\EdgeUi", True).SetValue("DisableTLCorner", 1, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' SOFTWARE, Policies and Microsoft under LocalMachine are opened one level at a time and
        ' must exist; only WindowsStore is created. Unchecked removes RemoveWindowsStore.
        If disablewinstore.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Policies", True).OpenSubKey("Microsoft", True).CreateSubKey("WindowsStore").SetValue("RemoveWindowsStore", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Policies", True).OpenSubKey("Microsoft", True).CreateSubKey("WindowsStore").DeleteValue("RemoveWindowsStore", False)
        End If
        ' Every level down to Policies\System is opened, not created. System exists by now through
        ' the earlier CreateSubKey calls in this method. EnableFirstLogonAnimation is written as 1
        ' or 0.
        If enablefirstsignin.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("System", True).SetValue("EnableFirstLogonAnimation", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("System", True).SetValue("EnableFirstLogonAnimation", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' Minutes times 60000 gives milliseconds: 30 becomes 1,800,000. The result must fit a
        ' signed 32-bit DWORD. Values above 35,791 minutes therefore fail to convert, and the
        ' duration is not written.
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Lock Screen").SetValue("SlideshowDuration", slideshowdura.Value * 60000, Microsoft.Win32.RegistryValueKind.DWord)
        ' Each CreateSubKey in this group creates Lock Screen if needed, including the one on the
        ' SlideshowDuration line above. These three flags therefore do not depend on each other's
        ' success. Unchecked removes each flag rather than writing 0.
        If usethosepicswhich.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Lock Screen").SetValue("SlideshowOptimizePhotoSelection", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Lock Screen").DeleteValue("SlideshowOptimizePhotoSelection", False)
        End If
        If sevenonbattery.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Lock Screen").SetValue("SlideshowEnabledOnBattery", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Lock Screen").DeleteValue("SlideshowEnabledOnBattery", False)
        End If
        If enableslideshow.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Lock Screen").SetValue("SlideshowEnabled", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Lock Screen").DeleteValue("SlideshowEnabled", False)
        End If
        ' NoLockScreen goes into the same machine Personalization policy key as
        ' NoChangingStartMenuBackground above. Unlike that value, it is deleted when its box is
        ' unchecked.
        If disablelockscr.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Policies", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).CreateSubKey("Personalization").SetValue("NoLockScreen", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Policies", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).CreateSubKey("Personalization").DeleteValue("NoLockScreen", False)
        End If
        ' Explorer\Advanced under LocalMachine is opened, not created. Unlike the CurrentUser
        ' Advanced key, nothing in this method makes it. NoNetCrawling is written as 1 or 0.
        If Preventnetworkautodiscovery.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).OpenSubKey("Advanced", True).SetValue("NoNetCrawling", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).OpenSubKey("Advanced", True).SetValue("NoNetCrawling", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' Policies and Explorer under the machine CurrentVersion key are created here if absent.
        ' Later machine Policies\Explorer blocks, such as NoInstrumentation and NoChangeStartMenu,
        ' open that key without creating it.
        If DisablerecentsharesinNetworkPlaces.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("Explorer").SetValue("NoRecentDocsNetHood", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("Explorer").SetValue("NoRecentDocsNetHood", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        If HidecomputerfromtheBrowserlist.Checked = True Then
            ' Opens LanmanServer\Parameters without creating it. The admin-share block earlier in
            ' this method has already created it with CreateSubKey.
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Services", True).OpenSubKey("LanmanServer", True).OpenSubKey("Parameters", True).SetValue("Hidden", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Services", True).OpenSubKey("LanmanServer", True).OpenSubKey("Parameters", True).SetValue("Hidden", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' Lsa is opened, not created. It exists by this point if the LmCompatibilityLevel block
        ' created it. RestrictAnonymous is written as 1 or 0.
        If Restrictaccessoveranonymousconnections.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Control", True).OpenSubKey("Lsa", True).SetValue("RestrictAnonymous", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Control", True).OpenSubKey("Lsa", True).SetValue("RestrictAnonymous", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        If EnabletheNetworkAdapterOnboardProcessor.Checked = True Then
            ' Inverted: checked writes DisableTaskOffload = 0, unchecked writes 1.
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Services", True).OpenSubKey("Tcpip", True).OpenSubKey("Parameters", True).SetValue("DisableTaskOffload", 0, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Services", True).OpenSubKey("Tcpip", True).OpenSubKey("Parameters", True).SetValue("DisableTaskOffload", 1, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' HideSCAPower is set to 1 when checked and deleted when unchecked, in the machine
        ' Policies\Explorer key.
        If removebattery.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("Explorer").SetValue("HideSCAPower", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("Explorer").DeleteValue("HideSCAPower", False)
        End If
        ' Software\Policies\Microsoft\Windows\System under LocalMachine is opened level by level
        ' and is never created in this method. The write or delete is skipped wherever System is
        ' missing.
        If turnoffautomatictermination.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("Software", True).OpenSubKey("Policies", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("System", True).SetValue("AllowBlockingAppsAtShutdown", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("Software", True).OpenSubKey("Policies", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("System", True).DeleteValue("AllowBlockingAppsAtShutdown", False)
        End If
        If turnoffuser.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("Explorer", True).SetValue("NoInstrumentation", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("Explorer", True).DeleteValue("NoInstrumentation", False)
        End If
        ' NoDispCPL is written as 1 or 0 under the machine Policies\System key.
        If disabledisplayper.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("System", True).SetValue("NoDispCPL", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("System", True).SetValue("NoDispCPL", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' Inverted: checked writes ShowInfoTip = 0, and unchecked writes 1.
        If disableinfotipfor.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).OpenSubKey("Advanced", True).SetValue("ShowInfoTip", 0, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).OpenSubKey("Advanced", True).SetValue("ShowInfoTip", 1, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' PriorityControl is opened, not created. Checked writes IRQ8Priority = 1; unchecked
        ' removes it.
        If increasepriorityof.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Control", True).OpenSubKey("PriorityControl", True).SetValue("IRQ8Priority", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Control", True).OpenSubKey("PriorityControl", True).DeleteValue("IRQ8Priority", False)
        End If
        ' PrefetchParameters sits one level below Memory Management and is opened, not created.
        ' Checked writes EnablePrefetcher = 0. Unchecked writes 3 rather than deleting, so the
        ' value is present either way.
        If disableprefetchser.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Control", True).OpenSubKey("Session Manager", True).OpenSubKey("Memory Management", True).OpenSubKey("PrefetchParameters", True).SetValue("EnablePrefetcher", 0, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Control", True).OpenSubKey("Session Manager", True).OpenSubKey("Memory Management", True).OpenSubKey("PrefetchParameters", True).SetValue("EnablePrefetcher", 3, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        If disableencryptingfile.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Control", True).OpenSubKey("FileSystem", True).SetValue("NtfsDisableEncryption", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Control", True).OpenSubKey("FileSystem", True).SetValue("NtfsDisableEncryption", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        If disablewinmobilitycenter.Checked = True Then
            ' These keys are opened, never created. Some may not exist: Policies\MobilityCenter
            ' here, and the SoundRecorder, WindowsMediaCenter, InternetManagement and MMC policy
            ' keys below. For any that is missing, the write throws and is skipped.
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("MobilityCenter", True).SetValue("NoMobilityCenter", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("MobilityCenter", True).DeleteValue("NoMobilityCenter", False)
        End If
        If disablewinsoundrecorder.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Policies", True).OpenSubKey("Microsoft", True).OpenSubKey("SoundRecorder", True).SetValue("Soundrec", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Policies", True).OpenSubKey("Microsoft", True).OpenSubKey("SoundRecorder", True).DeleteValue("Soundrec", False)
        End If
        ' NoChangeStartMenu relies on the machine Policies\Explorer key made by the
        ' DisablerecentsharesinNetworkPlaces block. It is written as 1 or 0.
        If enabletilelock.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("Explorer", True).SetValue("NoChangeStartMenu", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("Explorer", True).SetValue("NoChangeStartMenu", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' Windows Error Reporting under the CurrentUser Windows key is opened, not created.
        ' Disabled is written as 1 or 0 there.
        If disablewinerrorreporting.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("Windows Error Reporting", True).SetValue("Disabled", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("Windows Error Reporting", True).SetValue("Disabled", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        If disablewinmediacenter.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("SOFTWARE", True).OpenSubKey("Policies", True).OpenSubKey("Microsoft", True).OpenSubKey("WindowsMediaCenter", True).SetValue("MediaCenter", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("SOFTWARE", True).OpenSubKey("Policies", True).OpenSubKey("Microsoft", True).OpenSubKey("WindowsMediaCenter", True).DeleteValue("MediaCenter", False)
        End If
        If disableautologon.Checked = True Then
            ' There is no Else branch, so unchecking leaves any earlier IgnoreShiftOveride value
            ' in place.
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows NT", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Winlogon", True).SetValue("IgnoreShiftOveride", 1, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        If disableinternetcomm.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Policies", True).OpenSubKey("Microsoft", True).OpenSubKey("InternetManagement", True).SetValue("RestrictCommunication", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Policies", True).OpenSubKey("Microsoft", True).OpenSubKey("InternetManagement", True).SetValue("RestrictCommunication", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        If disablesnapins.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Policies", True).OpenSubKey("Microsoft", True).OpenSubKey("MMC", True).SetValue("RestrictToPermittedSnapins", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Policies", True).OpenSubKey("Microsoft", True).OpenSubKey("MMC", True).SetValue("RestrictToPermittedSnapins", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        If disableadminshares.Checked = True Then
            ' This runs after the disabledefaultadminand block and overwrites its AutoShareWks
            ' value in both states: checked writes 0, unchecked writes 1.
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Services", True).OpenSubKey("LanmanServer", True).OpenSubKey("Parameters", True).SetValue("AutoShareWks", 0, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Services", True).OpenSubKey("LanmanServer", True).OpenSubKey("Parameters", True).SetValue("AutoShareWks", 1, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' CaretWidth is stored as a DWORD, while CursorBlinkRate is stored as a string; each comes
        ' from its control's value.
        My.Computer.Registry.CurrentUser.OpenSubKey("Control Panel", True).OpenSubKey("Desktop", True).SetValue("CaretWidth", blinkingcursorwidth.Value, Microsoft.Win32.RegistryValueKind.DWord)
        ' CursorBlinkRate is REG_SZ, so the control's number is stored as its digits in text: 530
        ' becomes "530". CaretWidth, written just above, keeps its number as a DWORD.
        My.Computer.Registry.CurrentUser.OpenSubKey("Control Panel", True).OpenSubKey("Desktop", True).SetValue("CursorBlinkRate", cursorblinkingtime.Value, Microsoft.Win32.RegistryValueKind.String)
        If disablehibernate.Checked = True Then
            ' Shell starts powercfg and returns without waiting for it, and its result is not
            ' checked. powercfg runs with this process's rights.
            Shell("powercfg -h off", AppWinStyle.MinimizedFocus)
        Else
            ' Unchecked runs powercfg -h on, so each apply starts one powercfg process whichever
            ' state the box is in.
            Shell("powercfg -h on", AppWinStyle.MinimizedFocus)
        End If
        If disablewinsecuritycenterservice.Checked = True Then
            ' Same Start mapping: 4 when checked, 2 otherwise.
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Services", True).OpenSubKey("wscsvc", True).SetValue("Start", 4, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Services", True).OpenSubKey("wscsvc", True).SetValue("Start", 2, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        If disabletabletinout.Checked = True Then
            ' Same Start mapping: 4 when checked, 2 otherwise.
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Services", True).OpenSubKey("TabletInputService", True).SetValue("Start", 4, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Services", True).OpenSubKey("TabletInputService", True).SetValue("Start", 2, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        If disablewintime.Checked = True Then
            ' Same Start mapping: 4 when checked, 2 otherwise.
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Services", True).OpenSubKey("W32Time", True).SetValue("Start", 4, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Services", True).OpenSubKey("W32Time", True).SetValue("Start", 2, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        If turnoffsearchindexer.Checked = True Then
            ' Same Start mapping: 4 when checked, 2 otherwise.
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Services", True).OpenSubKey("WSearch", True).SetValue("Start", 4, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Services", True).OpenSubKey("WSearch", True).SetValue("Start", 2, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' StartMenuLogOff, NoClose and the other CurrentUser Policies\Explorer writes below open
        ' that key by full path. It exists by now through the CreateSubKey just before the
        ' hidepreviewpane block.
        If disabletheability.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("Explorer", True).SetValue("StartMenuLogOff", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("Explorer", True).SetValue("StartMenuLogOff", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        If disabletheabilityofshutdown.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("Explorer", True).SetValue("NoClose", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("Explorer", True).SetValue("NoClose", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' Policies\ActiveDesktop is opened, not created, so NoChangingWallpaper is written only
        ' where that key already exists.
        If disablechangingwallpaper.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("ActiveDesktop", True).SetValue("NoChangingWallpaper", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("ActiveDesktop", True).SetValue("NoChangingWallpaper", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' Inverted: checked writes EnableLUA = 0, and unchecked writes 1, under the machine
        ' Policies\System key.
        If disableuseraccountcontrol.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("System", True).SetValue("EnableLUA", 0, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("System", True).SetValue("EnableLUA", 1, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' NoLowDiskSpaceChecks is written as 1 or 0 in the CurrentUser Policies\Explorer key.
        If dontshowlowdisk.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("Explorer", True).SetValue("NoLowDiskSpaceChecks", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("Explorer", True).SetValue("NoLowDiskSpaceChecks", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' Services\cdrom is opened, not created. Autorun is written as 1 or 0.
        If useautoplayforall.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Services", True).OpenSubKey("cdrom", True).SetValue("Autorun", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Services", True).OpenSubKey("cdrom", True).SetValue("Autorun", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' NoTrayContextMenu and NoSetTaskbar below are both written as 1 or 0 in the CurrentUser
        ' Policies\Explorer key.
        If disableaccesstotaskbarcon.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("Explorer", True).SetValue("NoTrayContextMenu", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("Explorer", True).SetValue("NoTrayContextMenu", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        If restrictaccesstotaskbarandstart.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("Explorer", True).SetValue("NoSetTaskbar", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("Explorer", True).SetValue("NoSetTaskbar", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' The checked branch reaches Policies\Explorer through CreateSubKey and the unchecked
        ' branch through OpenSubKey. Both land in the same key, which earlier blocks in this
        ' method have already created.
        If disablefolderoptionsmenu.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("Explorer").SetValue("NoFolderOptions", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("Explorer", True).SetValue("NoFolderOptions", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' NoViewContextMenu is written as 1 or 0 in the CurrentUser Policies\Explorer key.
        If disableexplorercontextmenu.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("Explorer", True).SetValue("NoViewContextMenu", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("Explorer", True).SetValue("NoViewContextMenu", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' AutoColorization and PaintDesktopVersion sit directly in Control Panel\Desktop and are
        ' written as 1 or 0 in both states.
        If enableautocolorization.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Control Panel", True).OpenSubKey("Desktop", True).SetValue("AutoColorization", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Control Panel", True).OpenSubKey("Desktop", True).SetValue("AutoColorization", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        If showwindowsversion.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Control Panel", True).OpenSubKey("Desktop", True).SetValue("PaintDesktopVersion", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Control Panel", True).OpenSubKey("Desktop", True).SetValue("PaintDesktopVersion", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' Only these three exact texts write a value: After Labels writes 0, Before Labels 4,
        ' Don't Show 2. Any other text leaves ShowDriveLettersFirst unchanged.
        If ComboBox3.Text = "After Labels" Then
            ' ShowDriveLettersFirst goes into the CurrentUser Explorer key itself, not its
            ' Advanced subkey.
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).SetValue("ShowDriveLettersFirst", 0, Microsoft.Win32.RegistryValueKind.DWord)
        ElseIf ComboBox3.Text = "Before Labels" Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).SetValue("ShowDriveLettersFirst", 4, Microsoft.Win32.RegistryValueKind.DWord)
        ElseIf ComboBox3.Text = "Don't Show" Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).SetValue("ShowDriveLettersFirst", 2, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' DisablePreviewDesktop in Explorer\Advanced is 1 when checked and 0 otherwise.
        If disableaeropeek.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).OpenSubKey("Advanced", True).SetValue("DisablePreviewDesktop", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).OpenSubKey("Advanced", True).SetValue("DisablePreviewDesktop", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' The exact texts map to TaskbarGlomLevel 2, 0 and 1 in the order listed. Any other text
        ' writes nothing.
        If ComboBox2.Text = "Never Group" Then
            ' TaskbarGlomLevel is in Explorer\Advanced. Each branch compares the whole combo text,
            ' so text that matches none of the three writes nothing.
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).OpenSubKey("Advanced", True).SetValue("TaskbarGlomLevel", 2, Microsoft.Win32.RegistryValueKind.DWord)
        ElseIf ComboBox2.Text = "Always Group" Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).OpenSubKey("Advanced", True).SetValue("TaskbarGlomLevel", 0, Microsoft.Win32.RegistryValueKind.DWord)
        ElseIf ComboBox2.Text = "Group When Taskbar Is Full" Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).OpenSubKey("Advanced", True).SetValue("TaskbarGlomLevel", 1, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' EnableAutoTray is in the CurrentUser Explorer key and is written as 1 or 0.
        If hideinactiveicons.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).SetValue("EnableAutoTray", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).SetValue("EnableAutoTray", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' The DomainUpDown text is converted to a DWORD. Text that is not a number throws, and the
        ' value stays as it was.
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).OpenSubKey("Advanced", True).SetValue("Start_JumpListItems", DomainUpDown2.Text, Microsoft.Win32.RegistryValueKind.DWord)
        If showballoons.Checked = True Then
            ' Inverted: checked writes TaskbarNoNotification = 0, unchecked writes 1.
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("Explorer", True).SetValue("TaskbarNoNotification", 0, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("Explorer", True).SetValue("TaskbarNoNotification", 1, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        If usesmalltaskbaricons.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).OpenSubKey("Advanced", True).SetValue("TaskbarSmallIcons", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).OpenSubKey("Advanced", True).SetValue("TaskbarSmallIcons", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        If disableupdatinggroup.Checked = True Then
            ' Inverted: checked writes SynchronousUserGroupPolicy = 0, unchecked writes 1.
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("System", True).SetValue("SynchronousUserGroupPolicy", 0, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("System", True).SetValue("SynchronousUserGroupPolicy", 1, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        If removeactioncenter.Checked = True Then
            ' The string "1" is converted to a DWORD. The same conversion applies to the quoted
            ' numbers in the logon-policy settings below.
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("Explorer").SetValue("HideSCAHealth", "1", Microsoft.Win32.RegistryValueKind.DWord)
        Else
            ' Unchecked deletes HideSCAHealth instead of writing 0.
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("Explorer").DeleteValue("HideSCAHealth", False)
        End If
        ' If no item is selected, SelectedItem is Nothing and ToString throws. Under Resume Next
        ' the statement after the failing condition is the Then line, so AutoReboot is written as
        ' 1 in that case. Any selected item whose text is not exactly "Automatically restart"
        ' writes 0.
        If ComboBox1.SelectedItem.ToString = "Automatically restart" Then
            ' CrashControl is opened, not created, so AutoReboot is written only where that key
            ' exists.
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Control", True).OpenSubKey("CrashControl", True).SetValue("AutoReboot", "1", Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Control", True).OpenSubKey("CrashControl", True).SetValue("AutoReboot", "0", Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' CheckBox1 drives DisplayLastLogonInfo under the machine Policies\System key, written as
        ' 1 or 0.
        If CheckBox1.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("System").SetValue("DisplayLastLogonInfo", "1", Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("System").SetValue("DisplayLastLogonInfo", "0", Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' Caption and text are stored as typed. Empty boxes write empty strings rather than
        ' removing the values.
        My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("System").SetValue("legalnoticecaption", TextBox1.Text, Microsoft.Win32.RegistryValueKind.String)
        ' The RichTextBox text is stored as one REG_SZ, and any line breaks it contains become
        ' part of the string.
        My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("System").SetValue("legalnoticetext", RichTextBox1.Text, Microsoft.Win32.RegistryValueKind.String)
        ' CheckBox2 drives dontdisplaylastusername, written as 1 or 0 in the same Policies\System
        ' key.
        If CheckBox2.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("System").SetValue("dontdisplaylastusername", "1", Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("System").SetValue("dontdisplaylastusername", "0", Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' CheckBox3 drives scforceoption, written as 1 or 0 in the same Policies\System key.
        If CheckBox3.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("System").SetValue("scforceoption", "1", Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("System").SetValue("scforceoption", "0", Microsoft.Win32.RegistryValueKind.DWord)
        End If
        If CheckBox4.Checked = True Then
            ' Inverted: checked writes shutdownwithoutlogon = 0, unchecked writes 1.
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("System").SetValue("shutdownwithoutlogon", "0", Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("System").SetValue("shutdownwithoutlogon", "1", Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' DisableRegistryTools is set in the CurrentUser Policies\System key, which is created
        ' here if absent, and is written as 1 or 0.
        If disableregedit.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("System").SetValue("DisableRegistryTools", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("System").SetValue("DisableRegistryTools", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        If disabletskmngr.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("System").SetValue("DisableTaskMgr", "1", Microsoft.Win32.RegistryValueKind.DWord)
        Else
            ' Registry key and value names are compared without regard to case. SOFTWARE and
            ' Software reach the same key in both branches, and the same holds for NoWinKeys and
            ' NoWinkeys below.
            My.Computer.Registry.CurrentUser.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("System").SetValue("DisableTaskMgr", "0", Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' NoControlPanel is in the machine Policies\Explorer key and is written as 1 or 0 from
        ' quoted numbers.
        If disablecontrlpanel.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("Explorer").SetValue("NoControlPanel", "1", Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("Explorer").SetValue("NoControlPanel", "0", Microsoft.Win32.RegistryValueKind.DWord)
        End If
        If disablecmndprompt.Checked = True Then
            ' System is created first so the OpenSubKey on the next line finds it; both branches
            ' do this.
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Policies", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).CreateSubKey("System")
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Policies", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("System", True).SetValue("DisableCMD", "1", Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Policies", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).CreateSubKey("System")
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Policies", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("System", True).SetValue("DisableCMD", "0", Microsoft.Win32.RegistryValueKind.DWord)
        End If
        If disablewinkeyshortcuts.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("Explorer", True).SetValue("NoWinKeys", "1", Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("Explorer", True).SetValue("NoWinkeys", "0", Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' NoDispAppearancePage goes into the CurrentUser Policies\System key, opened by full path.
        ' That key exists by now through the DisableRegistryTools and DisableTaskMgr blocks above.
        If disablecolorandappear.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("System", True).SetValue("NoDispAppearancePage", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("System", True).SetValue("NoDispAppearancePage", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        If disablesysrestore.Checked = True Then
            ' SystemRestore is created first for the same reason in both branches.
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Policies", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows NT", True).CreateSubKey("SystemRestore")
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Policies", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows NT", True).OpenSubKey("SystemRestore", True).SetValue("DisableConfig", "1", Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Policies", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows NT", True).CreateSubKey("SystemRestore")
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Policies", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows NT", True).OpenSubKey("SystemRestore", True).SetValue("DisableConfig", "0", Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' NoTrayItemsDisplay is 1 when checked and 0 when unchecked, in the CurrentUser
        ' Policies\Explorer key.
        If notifyarea.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("Explorer").SetValue("NoTrayItemsDisplay", "1", Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("Explorer").SetValue("NoTrayItemsDisplay", "0", Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' HideClock is written as 1 or 0 in the CurrentUser Policies\Explorer key.
        If clockforever.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software").OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("Explorer").SetValue("HideClock", "1", Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software").OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("Explorer").SetValue("HideClock", "0", Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' HideSCANetwork here and HideSCAVolume below go into the CurrentUser Policies\Explorer
        ' key, reached through CreateSubKey, so this chain also makes that key if needed.
        If network.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software").OpenSubKey("Microsoft").OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("Explorer").SetValue("HideSCANetwork", "1", Microsoft.Win32.RegistryValueKind.DWord)
            ' The flag kept under this separate key is inverted: checked stores the string "0",
            ' unchecked "1". The same holds for Vol below.
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).CreateSubKey("Ultimate Taskbar Controller").SetValue("Network", "0")
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software").OpenSubKey("Microsoft").OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("Explorer").SetValue("HideSCANetwork", "0", Microsoft.Win32.RegistryValueKind.DWord)
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).CreateSubKey("Ultimate Taskbar Controller").SetValue("Network", "1")
        End If
        If volume.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software").OpenSubKey("Microsoft").OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("Explorer").SetValue("HideSCAVolume", "1", Microsoft.Win32.RegistryValueKind.DWord)
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).CreateSubKey("Ultimate Taskbar Controller").SetValue("Vol", "0")
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software").OpenSubKey("Microsoft").OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("Explorer").SetValue("HideSCAVolume", "0", Microsoft.Win32.RegistryValueKind.DWord)
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).CreateSubKey("Ultimate Taskbar Controller").SetValue("Vol", "1")
        End If
        'New Taskbar Settings
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).CreateSubKey("Taskband").SetValue("MinThumbSizePx", slide1.Text, Microsoft.Win32.RegistryValueKind.DWord)
        ' The Taskband pixel sizes come from each control's text and are converted to DWORDs.
        ' CreateSubKey makes Taskband if absent. A non-numeric entry is skipped on its own without
        ' affecting the others.
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).CreateSubKey("Taskband").SetValue("MaxThumbSizePx", slide11.Text, Microsoft.Win32.RegistryValueKind.DWord)
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).CreateSubKey("Taskband").SetValue("RightMarginPx", slide5.Text, Microsoft.Win32.RegistryValueKind.DWord)
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).CreateSubKey("Taskband").SetValue("LeftMarginPx", slide4.Text, Microsoft.Win32.RegistryValueKind.DWord)
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).CreateSubKey("Taskband").SetValue("TopMarginPx", slide2.Text, Microsoft.Win32.RegistryValueKind.DWord)
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).CreateSubKey("Taskband").SetValue("BottomMarginPx", slide3.Text, Microsoft.Win32.RegistryValueKind.DWord)
        ' ExtendedUIHoverTime goes into Explorer\Advanced as a DWORD taken from delaytime's Value.
        ' Advanced is created here if absent.
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).CreateSubKey("Advanced").SetValue("ExtendedUIHoverTime", delaytime.Value, Microsoft.Win32.RegistryValueKind.DWord)
        ' The three timeout values are converted from each control's value and stored as strings.
        My.Computer.Registry.CurrentUser.OpenSubKey("Control Panel", True).CreateSubKey("Desktop").SetValue("WaitToKillAppTimeout", firstbar.Value, Microsoft.Win32.RegistryValueKind.String)
        ' This value is written under ControlSet001 by name, while every other SYSTEM path in this
        ' method goes through CurrentControlSet. Like its two neighbours, it is stored as text.
        My.Computer.Registry.LocalMachine.OpenSubKey("System", True).OpenSubKey("ControlSet001", True).OpenSubKey("Control", True).SetValue("WaitToKillServiceTimeout", secondbar.Value, Microsoft.Win32.RegistryValueKind.String)
        My.Computer.Registry.CurrentUser.OpenSubKey("Control Panel", True).CreateSubKey("Desktop").SetValue("HungAppTimeout", thirdbar.Value, Microsoft.Win32.RegistryValueKind.String)
        If autoendnonrespon.Checked = True Then
            ' Stored as the text "1" or "0" because of the String kind.
            My.Computer.Registry.CurrentUser.OpenSubKey("Control Panel", True).OpenSubKey("Desktop", True).SetValue("AutoEndTasks", 1, Microsoft.Win32.RegistryValueKind.String)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Control Panel", True).OpenSubKey("Desktop", True).SetValue("AutoEndTasks", 0, Microsoft.Win32.RegistryValueKind.String)
        End If
        ' WinLogon here and Winlogon in the disableautologon block name the same key, since
        ' registry key names ignore case. AutoRestartShell is written as 1 or 0.
        If restartshellauto.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows NT", True).OpenSubKey("CurrentVersion", True).OpenSubKey("WinLogon", True).SetValue("AutoRestartShell", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows NT", True).OpenSubKey("CurrentVersion", True).OpenSubKey("WinLogon", True).SetValue("AutoRestartShell", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        If alwaysunloaddlls.Checked = True Then
            ' AlwaysUnloadDLL is created first. Its default value is then set to the text "1" or
            ' "0".
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).CreateSubKey("AlwaysUnloadDLL")
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).OpenSubKey("AlwaysUnloadDLL", True).SetValue("", 1, Microsoft.Win32.RegistryValueKind.String)
        Else
            ' The unchecked branch still creates AlwaysUnloadDLL. After any apply that reaches it,
            ' the key therefore exists with a default value of "1" or "0".
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).CreateSubKey("AlwaysUnloadDLL")
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).OpenSubKey("AlwaysUnloadDLL", True).SetValue("", 0, Microsoft.Win32.RegistryValueKind.String)
        End If
        If disableautomaticfolderviewdis.Checked = True Then
            ' Every level down to Bags\AllFolders\Shell is opened, not created. If any level is
            ' missing, the write or delete is skipped.
            My.Computer.Registry.CurrentUser.OpenSubKey("SOFTWARE", True).OpenSubKey("Classes", True).OpenSubKey("Local Settings", True).OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("Shell", True).OpenSubKey("Bags", True).OpenSubKey("AllFolders", True).OpenSubKey("Shell", True).SetValue("FolderType", "NotSpecified", Microsoft.Win32.RegistryValueKind.String)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("SOFTWARE", True).OpenSubKey("Classes", True).OpenSubKey("Local Settings", True).OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("Shell", True).OpenSubKey("Bags", True).OpenSubKey("AllFolders", True).OpenSubKey("Shell", True).DeleteValue("FolderType", False)
        End If
        'Set Secondary Cache Size
        If chothaimb.Checked = True Then
            ' The options are tested in order and the first checked one decides. With none
            ' checked, SecondLevelDataCache is left as it was. Each quoted number, from 256 up to
            ' 8192, is converted to a DWORD.
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Control", True).OpenSubKey("Session Manager", True).OpenSubKey("Memory Management", True).SetValue("SecondLevelDataCache", "256", Microsoft.Win32.RegistryValueKind.DWord)
        ElseIf halfmb.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Control", True).OpenSubKey("Session Manager", True).OpenSubKey("Memory Management", True).SetValue("SecondLevelDataCache", "512", Microsoft.Win32.RegistryValueKind.DWord)
        ElseIf onemb.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Control", True).OpenSubKey("Session Manager", True).OpenSubKey("Memory Management", True).SetValue("SecondLevelDataCache", "1024", Microsoft.Win32.RegistryValueKind.DWord)
        ElseIf twomb.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Control", True).OpenSubKey("Session Manager", True).OpenSubKey("Memory Management", True).SetValue("SecondLevelDataCache", "2048", Microsoft.Win32.RegistryValueKind.DWord)
        ElseIf threemb.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Control", True).OpenSubKey("Session Manager", True).OpenSubKey("Memory Management", True).SetValue("SecondLevelDataCache", "3072", Microsoft.Win32.RegistryValueKind.DWord)
        ElseIf fourmb.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Control", True).OpenSubKey("Session Manager", True).OpenSubKey("Memory Management", True).SetValue("SecondLevelDataCache", "4096", Microsoft.Win32.RegistryValueKind.DWord)
        ElseIf sixmb.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Control", True).OpenSubKey("Session Manager", True).OpenSubKey("Memory Management", True).SetValue("SecondLevelDataCache", "6144", Microsoft.Win32.RegistryValueKind.DWord)
        ElseIf eightmb.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Control", True).OpenSubKey("Session Manager", True).OpenSubKey("Memory Management", True).SetValue("SecondLevelDataCache", "8192", Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' autorestart was written as the string "1" or "0" earlier in this method. The late-bound
        ' comparison with the integer 1 converts the string, so "1" compares equal. The default of
        ' 1 applies only when the value is missing, which happens only if that earlier write
        ' failed; the shell is then restarted.
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).CreateSubKey("Ultimate Windows Tweaker").GetValue("autorestart", 1) = 1 Then
            ' GetProcessesByName takes a name without the .exe extension and compares it without
            ' regard to case, so "EXPLORER" matches the running explorer processes.
            Dim p As System.Diagnostics.Process
            ' Every process named EXPLORER is killed, which covers open folder windows as well as
            ' the taskbar and desktop.
            For Each p In System.Diagnostics.Process.GetProcessesByName("EXPLORER")
                ' Kill forces the process to end at once, without giving it the chance to close
                ' normally.
                p.Kill()
                ' Kill only requests termination and returns at once. This loop waits until each
                ' process is gone before moving to the next one and before Timer1 starts. DoEvents
                ' keeps the form painting and handling input meanwhile, including further clicks
                ' on the button.
                Do Until p.HasExited
                    Application.DoEvents()
                Loop
            Next
            ' Timer1 starts only after every Explorer process found above has exited.
            Timer1.Start()
        Else
            ' A balloon tip only appears while the tray icon is visible, so the icon is shown
            ' first. 5000 is the requested display time in milliseconds.
            If NotifyIcon1.Visible = False Then
                ' Once shown here, the tray icon stays visible after the balloon; nothing in this
                ' method hides it again.
                NotifyIcon1.Visible = True
            End If
            NotifyIcon1.ShowBalloonTip(5000, "You're done!", "You have successfully applied the tweaks!", ToolTipIcon.Info)
        End If
    End Sub
End Class
