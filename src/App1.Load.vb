' Populates the tweaker's main form when it loads. It first rejects some operating systems by
' name, then reads a long series of registry values from HKEY_CURRENT_USER, HKEY_LOCAL_MACHINE and
' HKEY_CLASSES_ROOT and mirrors each one onto a checkbox, slider, combo box, text box or label; it
' also fills in system details such as the OS version, processor, memory and user name. Reads use
' GetValue with a default, so a missing value behaves like the default written beside it, and any
' key reached through CreateSubKey is created on the way if it is absent. Some statements only
' create keys, so that a later OpenSubKey in the same method finds them. Once error trapping is
' switched on, a failing statement is skipped and its control keeps the state the designer gave
' it. Tab pages are removed and only SysInfo is added back, and the slideshow options are enabled
' or disabled last to match the slideshow checkbox.
Imports System.Threading
Imports System.ComponentModel
Imports System.IO
Imports Microsoft.Win32
Partial Public Class App1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every checkbox step in this handler only ever sets Checked to True. When a stored value does
    ''' not match, the box keeps whatever state it had before the handler ran. Comparisons between
    ''' the Object returned by GetValue and a literal are late-bound. A stored "1" equals 1 because
    ''' the string is converted to a number, while a non-numeric string compared with a number
    ''' raises an error that the trap below skips.
    ''' </summary>
    Private Sub App1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This is a plain substring match on OSFullName, and Or evaluates all three Contains
        ' calls. When any of them matches, a critical message box names the OS and End stops the
        ' whole program at once, so none of the registry reads below run. This check comes before
        ' On Error Resume Next, so an exception here is not swallowed.
        If My.Computer.Info.OSFullName.Contains("XP") Or My.Computer.Info.OSFullName.Contains("Vista") Or My.Computer.Info.OSFullName.Contains("7") Then
            MsgBox("This program doesn't support this operating system! Your Windows Version is " & My.Computer.Info.OSFullName, MsgBoxStyle.Critical)
            End
        End If

        ' Application.ProductVersion is read from the assembly's version information, so the title
        ' label follows the build's version without any edit here.
        Label10.Text = "Ultimate Windows Tweaker " & Application.ProductVersion
        ' Opening Software for writing and calling CreateSubKey makes sure the program's own key
        ' exists under HKEY_CURRENT_USER; the context and autorestart reads further down go
        ' through this same key. This step also precedes the error trap, so a failure here still
        ' surfaces as an exception.
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).CreateSubKey("Ultimate Windows Tweaker")

        ' From here to the end of the method, an exception in any statement is ignored and
        ' execution resumes with the statement that follows it. This is what keeps the long chains
        ' below from aborting the load. OpenSubKey returns Nothing for a missing key, and the
        ' GetValue call that follows it then throws. Opening a machine-wide key for writing
        ' without enough rights also throws. In each case only that one statement is lost.
        On Error Resume Next
        ' Copies empty.ico from the program folder into System32 and overwrites any existing copy;
        ' the Shell Icons check below looks for this same file name. If the source file is missing
        ' or the destination cannot be written, the error trap skips the copy and nothing reports
        ' it.
        My.Computer.FileSystem.CopyFile(Application.StartupPath & "\empty.ico", "C:\Windows\System32\empty.ico", True)

        ' The checkbox named disablewinscripthost reflects the WindowsMediaPlayer policy value
        ' DisableAutoUpdate. It is checked only when that value is 1, and a missing value reads as
        ' 0. CreateSubKey adds the WindowsMediaPlayer key under Policies\Microsoft if it is
        ' absent, so loading the form can leave new empty keys in the registry.
        If My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Policies\Microsoft", True).CreateSubKey("WindowsMediaPlayer").GetValue("DisableAutoUpdate", 0) = 1 Then
            disablewinscripthost.Checked = True
        End If
        ' Value "29" of Shell Icons sets a button caption rather than a checkbox. When it holds
        ' exactly "empty.ico,0", the button offers to restore the arrows. Anything else, including
        ' a missing value (read as an empty string), makes it offer to remove them.
        If My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).CreateSubKey("Shell Icons").GetValue("29", "") = "empty.ico,0" Then
            removeshortarrows.Text = "Restore Shortcut Arrows From Shortcut Icons"
        Else
            removeshortarrows.Text = "Remove Shortcut Arrows From Shortcut Icons"
        End If
        ' Reads the program's own "context" flag from the key created above. The default is 0, and
        ' integratetodesktop is checked only on 1.
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).CreateSubKey("Ultimate Windows Tweaker").GetValue("context", 0) = 1 Then
            integratetodesktop.Checked = True
        End If

        ' ClearPageFileAtShutdown is read through OpenSubKey with write access. If Memory
        ' Management cannot be opened that way, the statement is skipped and delpagefile stays as
        ' designed.
        If My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management", True).GetValue("ClearPageFileAtShutdown", 0) = 1 Then
            delpagefile.Checked = True
        End If
        ' This check and the next two read a service's Start value. A missing value reads as 2,
        ' and the box is checked only when the value is 4, the disabled start type. For example,
        ' Start = 3 leaves disablewinupdate unchanged. The service keys are opened with
        ' OpenSubKey, so when a service is not installed its statement is simply skipped.
        If My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Services\wuauserv", True).GetValue("Start", 2) = 4 Then
            disablewinupdate.Checked = True
        End If
        If My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Services\Spooler", True).GetValue("Start", 2) = 4 Then
            disableprinterspool.Checked = True
        End If
        If My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Services\SysMain", True).GetValue("Start", 2) = 4 Then
            disablesuperfe.Checked = True
        End If

        ' The three Windows Update checks create Policies\WindowsUpdate, WindowsUpdate\AU or
        ' Policies\Explorer when missing. Each then checks its box only when the value is 1.
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("WindowsUpdate").GetValue("DisableWindowsUpdateAccess", 0) = 1 Then
            removecomplete.Checked = True
        End If
        If My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Policies\Microsoft\Windows", True).CreateSubKey("WindowsUpdate").CreateSubKey("AU").GetValue("NoAutoRebootWithLoggedOnUsers", 0) = 1 Then
            disableautorestartaf.Checked = True
        End If
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("Explorer").GetValue("NoWindowsUpdate", 0) = 1 Then
            disablewinupdates.Checked = True
        End If

        ' AutoCheckSelect and PersistBrowsers live in the per-user Explorer\Advanced key, which is
        ' created if absent; each box is checked only on 1.
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("Advanced").GetValue("AutoCheckSelect", 0) = 1 Then
            enablecheckbox.Checked = True
        End If
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("Advanced").GetValue("PersistBrowsers", 0) = 1 Then
            restorelastopened.Checked = True
        End If

        ' NoEntireNetwork is read from the machine-wide Policies\Network key, which is created if
        ' missing, and the box is checked on 1.
        If My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Policies", True).CreateSubKey("Network").GetValue("NoEntireNetwork", 0) = 1 Then
            hideentire.Checked = True
        End If
        ' The sense is inverted here: AutoShareServer defaults to 1, and the box is checked only
        ' when the value is 0. Every level of the path is opened for writing, and LanmanServer and
        ' Parameters are created if missing.
        If My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Services", True).CreateSubKey("LanmanServer").CreateSubKey("Parameters").GetValue("AutoShareServer", 1) = 0 Then
            disabledefaultadminand.Checked = True
        End If
        ' GlobalUserOffline sits under the per-user Internet Settings. It defaults to 0 and checks
        ' the box on 1.
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Internet Settings", True).GetValue("GlobalUserOffline", 0) = 1 Then
            setglobalnetworkoff.Checked = True
        End If
        ' LmCompatibilityLevel must equal exactly 1. Any other level, such as 3 or 5, leaves
        ' enablentlm2 unchanged.
        If My.Computer.Registry.LocalMachine.OpenSubKey("System\CurrentControlSet\Control", True).CreateSubKey("Lsa").GetValue("LmCompatibilityLevel", 0) = 1 Then
            enablentlm2.Checked = True
        End If
        ' Another inverted read: DisableCAD defaults to 1 when missing, so disablecad is checked
        ' only when the policy explicitly stores 0.
        If My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("System").GetValue("DisableCAD", 1) = 0 Then
            disablecad.Checked = True
        End If


        ' EnableWebContentEvaluation sits under AppHost, which is created if absent; the default
        ' is 0.
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion", True).CreateSubKey("AppHost").GetValue("EnableWebContentEvaluation", 0) = 1 Then
            turnonsmartscreenfilterstore.Checked = True
        End If
        ' DisablePasswordReveal sits under the CredUI policy key and checks the box on 1.
        If My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Policies\Microsoft\Windows", True).CreateSubKey("CredUI").GetValue("DisablePasswordReveal", 0) = 1 Then
            disablepasswordreveal.Checked = True
        End If
        ' NoChangingStartMenuBackground is read from the Personalization policy key; CreateSubKey
        ' makes that key here if it does not exist yet.
        If My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Policies\Microsoft\Windows", True).CreateSubKey("Personalization").GetValue("NoChangingStartMenuBackground", 0) = 1 Then
            disablechangingstart.Checked = True
        End If
        ' This test is negated and looks at value names rather than data. addopencommand is
        ' checked when the Directory\Shell\cmd key has no value called Extended, whatever that
        ' value holds. When the create succeeds, a system that had no cmd key gets an empty one
        ' here and so also ends up checked.
        If Not My.Computer.Registry.ClassesRoot.OpenSubKey("Directory\Shell", True).CreateSubKey("cmd").GetValueNames.Contains("Extended") Then
            addopencommand.Checked = True
        End If
        ' The unnamed default value of the CopyToFolder handler key is compared as a string with a
        ' fixed class identifier. A missing value reads as an empty string and leaves addcopyto
        ' unchanged. The Move To check below works the same way with its own identifier.
        If My.Computer.Registry.ClassesRoot.OpenSubKey("AllFileSystemObjects\shellex", True).CreateSubKey("ContextMenuHandlers").CreateSubKey("CopyToFolder").GetValue("", "") = "{C2FBB630-2971-11D1-A18C-00C04FD75D13}" Then
            addcopyto.Checked = True
        End If
        If My.Computer.Registry.ClassesRoot.OpenSubKey("AllFileSystemObjects\shellex", True).CreateSubKey("ContextMenuHandlers").CreateSubKey("MoveToFolder").GetValue("", "") = "{C2FBB631-2971-11D1-A18C-00C04FD75D13}" Then
            addmoveto.Checked = True
        End If
        ' addtakeownership is checked when the default value of *\Shell\RunAs reads exactly "Take
        ' Ownership". The asterisk key applies to all file types in HKEY_CLASSES_ROOT.
        If My.Computer.Registry.ClassesRoot.OpenSubKey("*\Shell", True).CreateSubKey("RunAs").GetValue("", "") = "Take Ownership" Then
            addtakeownership.Checked = True
        End If
        ' ShowStatusBar defaults to 1, so with no stored value the box is checked.
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", True).GetValue("ShowStatusBar", 1) = 1 Then
            showstatusbar.Checked = True
        End If
        ' Compares the Run entry named UWT with the full path of the running executable. A copy
        ' started from another folder, or a stored path written differently, does not count as
        ' registered to run at startup.
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion", True).CreateSubKey("Run").GetValue("UWT", "") = Application.ExecutablePath Then
            runonstartup.Checked = True
        End If
        ' CurrentVersion is reached through two chained OpenSubKey calls. Then a single
        ' CreateSubKey on the relative path Policies\Explorer\WAU builds each missing level.
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies\Explorer").CreateSubKey("WAU").GetValue("Disabled", 0) = 1 Then
            disableaddfeatures.Checked = True
        End If
        ' NoUseStoreOpenWith sits in the per-user Explorer policy key, which is created if
        ' missing, and checks the box on 1.
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Policies\Microsoft\Windows", True).CreateSubKey("Explorer").GetValue("NoUseStoreOpenWith", 0) = 1 Then
            disablelookfor.Checked = True
        End If
        ' NoToastApplicationNotification is read from
        ' Policies\...\CurrentVersion\PushNotifications. Both of the last two levels are created
        ' if missing.
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Policies\Microsoft\Windows", True).CreateSubKey("CurrentVersion").CreateSubKey("PushNotifications").GetValue("NoToastApplicationNotification", 0) = 1 Then
            disabletoastnotify.Checked = True
        End If

        My.Computer.Registry.CurrentUser.OpenSubKey("Control Panel", True).CreateSubKey("Accessibility").GetValue("MessageDuration", "5")
        ' The late-bound assignment converts the default "5", or any stored string, to a number,
        ' so a stored "7" sets the control to 7. If the control rejects that number, the exception
        ' is skipped and the designer's value stays.
        notificationsdisplay.Value = My.Computer.Registry.CurrentUser.OpenSubKey("Control Panel", True).CreateSubKey("Accessibility").GetValue("MessageDuration", "5")

        ' The label is built from Environment.OSVersion. For example, major 6, minor 2 and build
        ' 9200 give "Version 6.2 and Build 9200".
        Label41.Text = "Version " & Environment.OSVersion.Version.Major & "." & Environment.OSVersion.Version.Minor & " and Build " & Environment.OSVersion.Version.Build
        ' ServicePack is an empty string when no service pack is installed, which leaves this
        ' label blank.
        Label34.Text = Environment.OSVersion.ServicePack
        ' Shows the same MessageDuration as the control above with " sec" appended. The
        ' concatenation uses the raw stored data, so a missing value shows "5 sec".
        Label46.Text = My.Computer.Registry.CurrentUser.OpenSubKey("Control Panel", True).CreateSubKey("Accessibility").GetValue("MessageDuration", "5") & " sec"

        ' The code expects a negative ScrollWidth and multiplies it by -1 for the control, so a
        ' stored "-255" becomes 255. CreateSubKey with the full relative path creates Desktop and
        ' WindowMetrics if needed. A stored positive number would turn negative, and if the
        ' control rejects it the statement is skipped.
        scrollbarwidth.Value = My.Computer.Registry.CurrentUser.CreateSubKey("Control Panel\Desktop\WindowMetrics").GetValue("ScrollWidth", "-255") * -1
        ' The default is the string "1", compared with the number 1, so a missing value converts
        ' to 1 and autorestart is checked.
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).CreateSubKey("Ultimate Windows Tweaker").GetValue("autorestart", "1") = 1 Then
            autorestart.Checked = True
        End If
        ' This only creates Policies\ActiveDesktop. That key must exist before the
        ' NoChangingWallpaper read further down, which uses OpenSubKey and would otherwise get
        ' Nothing.
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("ActiveDesktop")
        ' Like the call above, this only makes sure the machine-wide Personalization policy key
        ' exists, opening each parent level for writing on the way.
        My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Policies", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).CreateSubKey("Personalization")
        ' All these tab pages are detached from TabControl1. Later in the method only SysInfo is
        ' added back, appended after any pages that were not removed. The removed pages keep their
        ' child controls, so the statements below can still set the checkboxes that sit on them.
        TabControl1.TabPages.Remove(SysInfo)
        TabControl1.TabPages.Remove(Logon)
        TabControl1.TabPages.Remove(taskbar1)
        TabControl1.TabPages.Remove(Security)
        TabControl1.TabPages.Remove(Performance)
        TabControl1.TabPages.Remove(WindowsExplorer)
        TabControl1.TabPages.Remove(AdditionalTweaks)
        TabControl1.TabPages.Remove(Windows8)
        TabControl1.TabPages.Remove(About)
        TabControl1.TabPages.Remove(ie)
        TabControl1.TabPages.Remove(additionmetro)
        ' These four buttons start hidden on load; nothing in this method shows them again.
        Button5.Visible = False
        Button4.Visible = False
        Button3.Visible = False
        Button1.Visible = False
        ' Bold marks sidesysinfo as the current side entry, matching SysInfo being the page that
        ' is added back. The other entries are set to Regular using sidesysinfo's family and size.
        ' The line above kept those two unchanged, so all five entries share one font and differ
        ' only in weight.
        sidesysinfo.Font = New Font(sidesysinfo.Font.FontFamily, sidesysinfo.Font.Size, FontStyle.Bold)
        sidecustomiza.Font = New Font(sidesysinfo.Font.FontFamily, sidesysinfo.Font.Size, FontStyle.Regular)
        sideuser.Font = New Font(sidesysinfo.Font.FontFamily, sidesysinfo.Font.Size, FontStyle.Regular)
        sideperformance.Font = New Font(sidesysinfo.Font.FontFamily, sidesysinfo.Font.Size, FontStyle.Regular)
        sidesecurity.Font = New Font(sidesysinfo.Font.FontFamily, sidesysinfo.Font.Size, FontStyle.Regular)

        ' EnableOnStartup sits under CaretBrowsing, which is created if missing, and enablecaret
        ' is checked on 1.
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer", True).CreateSubKey("CaretBrowsing").GetValue("EnableOnStartup", 0) = 1 Then
            enablecaret.Checked = True
        End If
        ' EnabledV9 defaults to 1, so with no stored value enablesmartscreen is checked.
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer", True).CreateSubKey("PhishingFilter").GetValue("EnabledV9", 1) = 1 Then
            enablesmartscreen.Checked = True
        End If
        ' VerboseStatus sits in the machine System policy key and checks the box on 1.
        If My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Policies", True).CreateSubKey("System").GetValue("VerboseStatus", 0) = 1 Then
            enableverbose.Checked = True
        End If
        ' DontUsePowerShellOnWinX defaults to 1, so dontreplacecmd is checked unless a different
        ' value is stored.
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", True).GetValue("DontUsePowerShellOnWinX", 1) = 1 Then
            dontreplacecmd.Checked = True
        End If
        ' The Accent value must equal "219" for showdesktopback, and a missing value reads "200".
        ' If the stored data is a number, the late-bound comparison converts "219" to a number, so
        ' a numeric 219 also matches.
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("Accent").GetValue("MotionAccentId_v1.00", "200") = "219" Then
            showdesktopback.Checked = True
        End If
        ' The StartPage key is created if missing. DesktopFirst here and MakeAllAppsDefault below
        ' each check their box on 1.
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("StartPage").GetValue("DesktopFirst", 0) = 1 Then
            listdesktopapps.Checked = True
        End If
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("StartPage").GetValue("MakeAllAppsDefault", 0) = 1 Then
            showtheapps.Checked = True
        End If
        ' Inverted: OpenAtLogon defaults to 1, and gotodesktopinstead is checked only when the
        ' value is 0.
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("StartPage").GetValue("OpenAtLogon", 1) = 0 Then
            gotodesktopinstead.Checked = True
        End If
        ' NoNewAppAlert is read from the machine-wide Explorer policy key and checks the box on 1.
        If My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Policies\Microsoft\Windows", True).CreateSubKey("Explorer").GetValue("NoNewAppAlert", 0) = 1 Then
            disableyouhavenew.Checked = True
        End If

        ' The Internet Explorer Main key stores several flags as "yes" or "no" strings. Here a
        ' missing value defaults to "yes", so enableautoim is checked unless something other than
        ' "yes" is stored.
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).GetValue("Enable AutoImageResize", "yes") = "yes" Then
            enableautoim.Checked = True
        End If
        ' RunInvalidSignatures is numeric with a default of 1, so it is checked when missing.
        ' CheckExeSignatures below uses the string form with the default "yes".
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer", True).CreateSubKey("Download").GetValue("RunInvalidSignatures", 1) = 1 Then
            allowrunningexec.Checked = True
        End If
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer", True).CreateSubKey("Download").GetValue("CheckExeSignatures", "yes") = "yes" Then
            checkexecsign.Checked = True
        End If
        ' In this group, UseSWRender, SmoothScroll and DoNotTrack default to 1, so each of their
        ' boxes is checked when the value is absent. DOMStorage defaults to 0.
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).GetValue("UseSWRender", 1) = 1 Then
            usesoftwarerendering.Checked = True
        End If
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).GetValue("DOMStorage", 0) = 1 Then
            enabledom.Checked = True
        End If
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).GetValue("SmoothScroll", 1) = 1 Then
            enablesomooth.Checked = True
        End If
        ' The next three use "no" as their default, so each box is checked only when "yes" is
        ' stored explicitly.
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).GetValue("Friendly http errors", "no") = "yes" Then
            showhttpserror.Checked = True
        End If
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).GetValue("DoNotTrack", 1) = 1 Then
            enabledonottrac.Checked = True
        End If
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).GetValue("DisableScriptDebuggerIE", "no") = "yes" Then
            disablescriptdebug.Checked = True
        End If
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).GetValue("Enable Browser Extensions", "no") = "yes" Then
            enablethirdparty.Checked = True
        End If
        ' MSCompatibilityMode is inverted: it defaults to 1, and disablecompati is checked only on
        ' 0.
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer", True).CreateSubKey("BrowserEmulation").GetValue("MSCompatibilityMode", 1) = 0 Then
            disablecompati.Checked = True
        End If

        ' AlwaysShowMenus sits under the Internet Explorer policy branch, and both Internet
        ' Explorer and Main are created there if absent.
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Policies\Microsoft", True).CreateSubKey("Internet Explorer").CreateSubKey("Main").GetValue("AlwaysShowMenus", 0) = 1 Then
            enablemenubar.Checked = True
        End If

        ' WarnOnClose defaults to 1, so warnonclosingmultiple is checked when nothing is stored.
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer", True).CreateSubKey("TabbedBrowsing").GetValue("WarnOnClose", 1) = 1 Then
            warnonclosingmultiple.Checked = True
        End If

        ' WindowArrangementActive defaults to 1, and disableaerosnap is checked only when the
        ' value is 0.
        If My.Computer.Registry.CurrentUser.OpenSubKey("Control Panel\Desktop", True).GetValue("WindowArrangementActive", 1) = 0 Then
            disableaerosnap.Checked = True
        End If
        ' Suggested Sites\Enabled defaults to 0 and checks the box on 1.
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer", True).CreateSubKey("Suggested Sites").GetValue("Enabled", 0) = 1 Then
            enablesuggeste.Checked = True
        End If
        ' FullRowSelect defaults to 1, and disablefullrowsel is checked only when the value is 0.
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", True).GetValue("FullRowSelect", 1) = 0 Then
            disablefullrowsel.Checked = True
        End If
        ' Four values in the machine System policy key follow. PromptOnSecureDesktop is inverted:
        ' it is checked on 0, and a missing value reads 1. EnableVirtualization and
        ' FilterAdministratorToken check on 1 with a default of 0. EnableInstallerDetection
        ' defaults to 1, so it is checked when absent.
        If My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Policies", True).CreateSubKey("System").GetValue("PromptOnSecureDesktop", 1) = 0 Then
            disableswitching.Checked = True
        End If
        If My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Policies", True).CreateSubKey("System").GetValue("EnableVirtualization", 0) = 1 Then
            enablevirtualization.Checked = True
        End If
        If My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Policies", True).CreateSubKey("System").GetValue("FilterAdministratorToken", 0) = 1 Then
            enableadminapproval.Checked = True
        End If
        If My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Policies", True).CreateSubKey("System").GetValue("EnableInstallerDetection", 1) = 1 Then
            enabledetectionof.Checked = True
        End If
        ' PaddedBorderWidth is divided by -15 for the text, so a stored -60 shows as "4" and a
        ' missing value shows "0". A value that is not a multiple of -15 shows a decimal fraction.
        changewindowpaddingsize.Text = My.Computer.Registry.CurrentUser.OpenSubKey("Control Panel\Desktop\WindowMetrics", True).GetValue("PaddedBorderWidth", 0) / -15
        ' The four login-screen offsets default to 0, and each assignment converts the stored
        ' value. A value the slider cannot take is skipped and the designer position stays.
        ' CreateSubKey here leaves ImmersiveShell\Grid in place for later reads.
        lefttoright.Value = My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion", True).CreateSubKey("ImmersiveShell").CreateSubKey("Grid").GetValue("Launcher_SessionLogin_IndividualTower_Offset", 0)
        righttoleft.Value = My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\", True).CreateSubKey("ImmersiveShell\Grid").GetValue("Launcher_SessionLogin_Tower_Offset", 0)
        usernameslide.Value = My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion", True).CreateSubKey("ImmersiveShell\Grid").GetValue("Launcher_SessionLogin_IconText_Offset", 0)
        userpictureslide.Value = My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion", True).CreateSubKey("ImmersiveShell\Grid").GetValue("Launcher_SessionLogin_Icon_Offset", 0)

        If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", True).GetValue("SeparateProcess", 0) = 1 Then
            launchfoldersina.Checked = True
        End If
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", True).GetValue("LastActiveClick", 0) = 1 Then
            lastactivewindow.Checked = True
        End If
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Policies\Microsoft\Windows", True).CreateSubKey("Explorer").GetValue("NoWindowMinimizingShortcuts", 0) = 1 Then
            disableaeroshake.Checked = True
        End If
        If My.Computer.Registry.CurrentUser.OpenSubKey("Control Panel\Desktop", True).GetValue("SmoothScroll", 1) = 0 Then
            disablesmooth.Checked = True
        End If
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("Explorer").GetValue("NoPreviewPane", 0) = 1 Then
            hidepreviewpane.Checked = True
        End If
        ' LogPixels defaults to 96, and the number is written straight into the text of dpiscale.
        dpiscale.Text = My.Computer.Registry.CurrentUser.OpenSubKey("Control Panel\Desktop", True).GetValue("LogPixels", 96)

        ' Unlike most reads, this one starts with CreateSubKey on the machine root using the full
        ' LogonUI path, which creates every missing level, and then UserSwitch.
        If My.Computer.Registry.LocalMachine.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Authentication\LogonUI").CreateSubKey("UserSwitch").GetValue("Enabled", 0) = 1 Then
            enableuserswitching.Checked = True
        End If

        ' These boxes copy the slider positions only after the sliders were loaded, so they show
        ' the registry values, or the designer value where a read was skipped.
        textlefttoright.Text = lefttoright.Value
        textrighttoleft.Text = righttoleft.Value
        textusernameslide.Text = usernameslide.Value
        textuserpicture.Text = userpictureslide.Value
        ' The homepage box shows "Error" when Start Page is absent. If the Main key itself cannot
        ' be opened, the statement is skipped and the box keeps its previous text.
        homepage.Text = My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).GetValue("Start Page", "Error")

        ' This read opens the full ImmersiveShell\Grid path with OpenSubKey; the slider reads
        ' above have already created that key if it was missing.
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\ImmersiveShell\Grid", True).GetValue("Launcher_SessionLoginAnimation_OnShow", 0) = 1 Then
            playstartanimation.Checked = True
        End If
        ' speedupie is checked only when MaxConnectionsPer1_0Server is exactly 10; any other count
        ' leaves it unchanged.
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Internet Settings", True).GetValue("MaxConnectionsPer1_0Server", 0) = 10 Then
            speedupie.Checked = True
        End If
        ' ShowTabsBelowAddressBar sits under MINIE, which is created if missing.
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer", True).CreateSubKey("MINIE").GetValue("ShowTabsBelowAddressBar", 0) = 1 Then
            showtabsbelowaddress.Checked = True
        End If
        ' The next four values are "yes"/"no" strings. UseClearType, Autohide and Fullscreen
        ' default to "no", while NotifyDownloadComplete defaults to "yes" and so is checked when
        ' absent.
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).GetValue("UseClearType", "no") = "yes" Then
            usecleartype.Checked = True
        End If
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).GetValue("NotifyDownloadComplete", "yes") = "yes" Then
            notifywhendownloadcompletes.Checked = True
        End If
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).GetValue("Autohide", "no") = "yes" Then
            autohidetabbar.Checked = True
        End If
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).GetValue("Fullscreen", "no") = "yes" Then
            loadinfullscreen.Checked = True
        End If
        ' The values in zone 3 are named by number. "1402" and "1400" each check their box only
        ' when the stored setting equals 3, and a missing value reads as 0. Zones\3 is opened with
        ' OpenSubKey, so if that key is missing both statements are skipped.
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Internet Settings\Zones\3", True).GetValue("1402", 0) = 3 Then
            disablescriptingofjava.Checked = True
        End If
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Internet Settings\Zones\3", True).GetValue("1400", 0) = 3 Then
            disableactivescripting.Checked = True
        End If
        ' Persistent defaults to 1, and clearcacheon is checked only when the value is 0.
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Internet Settings\Cache", True).GetValue("Persistent", 1) = 0 Then
            clearcacheon.Checked = True
        End If
        ' DisableTRCorner defaults to 0 and the box is checked on 0, so a missing value counts as
        ' checked. CreateSubKey here also makes ImmersiveShell\EdgeUi exist, which the next
        ' statement needs because it reaches the same key with OpenSubKey.
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("ImmersiveShell\EdgeUi").GetValue("DisableTRCorner", 0) = 0 Then
            showcharms.Checked = True
        End If
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("ImmersiveShell\EdgeUi", True).GetValue("DisableTLCorner", 0) = 0 Then
            switchbtwrecentapps.Checked = True
        End If
        ' The WindowsStore policy key is created if missing, and disablewinstore is checked on 1.
        If My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Policies", True).OpenSubKey("Microsoft", True).CreateSubKey("WindowsStore").GetValue("RemoveWindowsStore", 0) = 1 Then
            disablewinstore.Checked = True
        End If
        ' EnableFirstLogonAnimation defaults to 1, so the box is checked when the value is absent.
        ' The path is opened level by level with OpenSubKey, so a missing level skips the
        ' statement.
        If My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("System", True).GetValue("EnableFirstLogonAnimation", 1) = 1 Then
            enablefirstsignin.Checked = True
        End If

        ' SlideshowDuration is treated as milliseconds and divided by 60000 to give whole minutes.
        ' Math.Round with zero digits rounds halves to the even number: 300000 gives 5, 90000
        ' (1.5) gives 2, and 150000 (2.5) also gives 2. The default of 1 rounds to 0.
        slideshowdura.Value = Math.Round(My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Lock Screen", True).GetValue("SlideshowDuration", 1) / 60000, 0)
        ' The Lock Screen key is reached only through OpenSubKey, so on a system without it this
        ' statement and the next two are skipped.
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Lock Screen", True).GetValue("SlideshowOptimizePhotoSelection", 0) = 1 Then
            usethosepicswhich.Checked = True
        End If
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Lock Screen", True).GetValue("SlideshowEnabledOnBattery", 0) = 1 Then
            sevenonbattery.Checked = True
        End If
        ' The state of enableslideshow set here decides, at the very end of the method, whether
        ' the three slideshow options are enabled.
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Lock Screen", True).GetValue("SlideshowEnabled", 0) = 1 Then
            enableslideshow.Checked = True
        End If
        ' NoLockScreen is read from the Personalization policy key that was created earlier and
        ' checks the box on 1.
        If My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Policies", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).CreateSubKey("Personalization").GetValue("NoLockScreen", 0) = 1 Then
            disablelockscr.Checked = True
        End If

        ' The network settings that follow are opened level by level with OpenSubKey and write
        ' access. Where any level is missing or cannot be opened for writing, the statement is
        ' skipped. NoNetCrawling checks its box on 1.
        If My.Computer.Registry.LocalMachine.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).OpenSubKey("Advanced", True).GetValue("NoNetCrawling", 0) = 1 Then
            Preventnetworkautodiscovery.Checked = True
        End If
        If My.Computer.Registry.LocalMachine.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("Explorer", True).GetValue("NoRecentDocsNetHood", 0) = 1 Then
            DisablerecentsharesinNetworkPlaces.Checked = True
        End If
        ' Hidden under LanmanServer\Parameters checks the box on 1.
        If My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Services", True).OpenSubKey("LanmanServer", True).OpenSubKey("Parameters", True).GetValue("Hidden", 0) = 1 Then
            HidecomputerfromtheBrowserlist.Checked = True
        End If
        ' RestrictAnonymous must equal exactly 1; a value of 2 does not check the box.
        If My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Control", True).OpenSubKey("Lsa", True).GetValue("RestrictAnonymous", 0) = 1 Then
            Restrictaccessoveranonymousconnections.Checked = True
        End If
        ' Inverted: DisableTaskOffload defaults to 1, and the box is checked only when the value
        ' is 0.
        If My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Services", True).OpenSubKey("Tcpip", True).OpenSubKey("Parameters", True).GetValue("DisableTaskOffload", 1) = 0 Then
            EnabletheNetworkAdapterOnboardProcessor.Checked = True
        End If

        ' HideSCAPower is read from the machine-wide Explorer policy, and Policies\Explorer is
        ' created if missing.
        If My.Computer.Registry.LocalMachine.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("Explorer").GetValue("HideSCAPower", 0) = 1 Then
            removebattery.Checked = True
        End If
        ' AllowBlockingAppsAtShutdown is read under Policies\Microsoft\Windows\System through
        ' OpenSubKey.
        If My.Computer.Registry.LocalMachine.OpenSubKey("Software", True).OpenSubKey("Policies", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("System", True).GetValue("AllowBlockingAppsAtShutdown", 0) = 1 Then
            turnoffautomatictermination.Checked = True
        End If
        ' NoInstrumentation and NoDispCPL are read from existing machine policy keys through
        ' OpenSubKey and check on 1.
        If My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("Explorer", True).GetValue("NoInstrumentation", 0) = 1 Then
            turnoffuser.Checked = True
        End If
        If My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("System", True).GetValue("NoDispCPL", 0) = 1 Then
            disabledisplayper.Checked = True
        End If
        ' ShowInfoTip defaults to 1, and disableinfotipfor is checked only when the value is 0.
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).OpenSubKey("Advanced", True).GetValue("ShowInfoTip", 1) = 0 Then
            disableinfotipfor.Checked = True
        End If
        ' IRQ8Priority under PriorityControl checks the box on 1.
        If My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Control", True).OpenSubKey("PriorityControl", True).GetValue("IRQ8Priority", 0) = 1 Then
            increasepriorityof.Checked = True
        End If
        ' EnablePrefetcher defaults to 3, and disableprefetchser is checked only on 0. Other
        ' levels such as 1 or 2 leave it unchanged.
        If My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Control", True).OpenSubKey("Session Manager", True).OpenSubKey("Memory Management", True).OpenSubKey("PrefetchParameters", True).GetValue("EnablePrefetcher", 3) = 0 Then
            disableprefetchser.Checked = True
        End If
        ' These two calls only create keys if they are missing. The SoundRecorder key made here is
        ' what lets the Soundrec read below, which uses OpenSubKey, find its key.
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).CreateSubKey("MobilityCenter")
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Policies", True).OpenSubKey("Microsoft", True).CreateSubKey("SoundRecorder")
        ' SysInfo is appended back to TabControl1 here; it is the only removed page that returns
        ' in this method.
        TabControl1.TabPages.Add(SysInfo)

        ' NtfsDisableEncryption checks the box on 1.
        If My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Control", True).OpenSubKey("FileSystem", True).GetValue("NtfsDisableEncryption", 0) = 1 Then
            disableencryptingfile.Checked = True
        End If
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Policies", True).OpenSubKey("Microsoft", True).OpenSubKey("SoundRecorder", True).GetValue("Soundrec", 0) = 1 Then
            disablewinsoundrecorder.Checked = True
        End If
        ' CaretWidth defaults to 1 and CursorBlinkRate to 530. Both are converted to numbers for
        ' the sliders, and a value a slider rejects is skipped.
        blinkingcursorwidth.Value = My.Computer.Registry.CurrentUser.OpenSubKey("Control Panel", True).OpenSubKey("Desktop", True).GetValue("CaretWidth", 1)
        cursorblinkingtime.Value = My.Computer.Registry.CurrentUser.OpenSubKey("Control Panel", True).OpenSubKey("Desktop", True).GetValue("CursorBlinkRate", 530)
        My.Computer.Registry.CurrentUser.OpenSubKey("SOFTWARE", True).OpenSubKey("Policies", True).OpenSubKey("Microsoft", True).CreateSubKey("WindowsMediaCenter")
        ' NoChangeStartMenu is reached by OpenSubKey. It relies on the per-user Policies\Explorer
        ' key, which earlier CreateSubKey calls on this path have created.
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("Explorer", True).GetValue("NoChangeStartMenu", 0) = 1 Then
            enabletilelock.Checked = True
        End If
        ' Disabled under the per-user Windows Error Reporting key checks the box on 1.
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("Windows Error Reporting", True).GetValue("Disabled", 0) = 1 Then
            disablewinerrorreporting.Checked = True
        End If
        ' IgnoreShiftOveride is read under exactly that spelling, so only a value stored under the
        ' same name can check disableautologon.
        If My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows NT", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Winlogon", True).GetValue("IgnoreShiftOveride", 0) = 1 Then
            disableautologon.Checked = True
        End If
        ' Creates InternetManagement and MMC if missing. MMC must exist for the
        ' RestrictToPermittedSnapins read that follows, which uses OpenSubKey.
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Policies", True).OpenSubKey("Microsoft", True).CreateSubKey("InternetManagement")
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Policies", True).OpenSubKey("Microsoft", True).CreateSubKey("MMC")
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Policies", True).OpenSubKey("Microsoft", True).OpenSubKey("MMC", True).GetValue("RestrictToPermittedSnapins", 0) = 1 Then
            disablesnapins.Checked = True
        End If
        ' AutoShareWks works like the AutoShareServer check: it defaults to 1 and checks the box
        ' only on 0.
        If My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Services", True).OpenSubKey("LanmanServer", True).OpenSubKey("Parameters", True).GetValue("AutoShareWks", 1) = 0 Then
            disableadminshares.Checked = True
        End If
        ' HibernateEnabled defaults to 1, and disablehibernate is checked only on 0; the Power key
        ' is created if missing.
        If My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Control", True).CreateSubKey("Power").GetValue("HibernateEnabled", 1) = 0 Then
            disablehibernate.Checked = True
        End If
        ' Four more service checks follow. Start defaults to 2, and each box is checked only when
        ' the value is 4.
        If My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Services", True).OpenSubKey("wscsvc", True).GetValue("Start", 2) = 4 Then
            disablewinsecuritycenterservice.Checked = True
        End If
        If My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Services", True).OpenSubKey("TabletInputService", True).GetValue("Start", 2) = 4 Then
            disabletabletinout.Checked = True
        End If
        If My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Services", True).OpenSubKey("W32Time", True).GetValue("Start", 2) = 4 Then
            disablewintime.Checked = True
        End If
        If My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Services", True).OpenSubKey("WSearch", True).GetValue("Start", 2) = 4 Then
            turnoffsearchindexer.Checked = True
        End If
        ' StartMenuLogOff here and NoClose below are per-user Explorer policy flags, each checked
        ' on 1.
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("Explorer", True).GetValue("StartMenuLogOff", 0) = 1 Then
            disabletheability.Checked = True
        End If
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("Explorer", True).GetValue("NoClose", 0) = 1 Then
            disabletheabilityofshutdown.Checked = True
        End If
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("ActiveDesktop", True).GetValue("NoChangingWallpaper", 0) = 1 Then
            disablechangingwallpaper.Checked = True
        End If
        ' EnableLUA defaults to 1, and disableuseraccountcontrol is checked only when the value is
        ' 0.
        If My.Computer.Registry.LocalMachine.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("System", True).GetValue("EnableLUA", 1) = 0 Then
            disableuseraccountcontrol.Checked = True
        End If
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("Explorer", True).GetValue("NoLowDiskSpaceChecks", 0) = 1 Then
            dontshowlowdisk.Checked = True
        End If
        ' Autorun under the cdrom service defaults to 1, so useautoplayforall is checked when the
        ' value is absent.
        If My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Services", True).OpenSubKey("cdrom", True).GetValue("Autorun", 1) = 1 Then
            useautoplayforall.Checked = True
        End If
        ' NoTrayContextMenu, NoSetTaskbar, NoFolderOptions and NoViewContextMenu are per-user
        ' Explorer policy flags, each checking its box on 1.
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("Explorer", True).GetValue("NoTrayContextMenu", 0) = 1 Then
            disableaccesstotaskbarcon.Checked = True
        End If
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("Explorer", True).GetValue("NoSetTaskbar", 0) = 1 Then
            restrictaccesstotaskbarandstart.Checked = True
        End If
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("Explorer", True).GetValue("NoFolderOptions", 0) = 1 Then
            disablefolderoptionsmenu.Checked = True
        End If
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("Explorer", True).GetValue("NoViewContextMenu", 0) = 1 Then
            disableexplorercontextmenu.Checked = True
        End If
        ' AutoColorization and PaintDesktopVersion under Control Panel\Desktop each check their
        ' box on 1.
        If My.Computer.Registry.CurrentUser.OpenSubKey("Control Panel", True).OpenSubKey("Desktop", True).GetValue("AutoColorization", 0) = 1 Then
            enableautocolorization.Checked = True
        End If
        If My.Computer.Registry.CurrentUser.OpenSubKey("Control Panel", True).OpenSubKey("Desktop", True).GetValue("PaintDesktopVersion", 0) = 1 Then
            showwindowsversion.Checked = True
        End If
        ' Maps ShowDriveLettersFirst to the combo text: 0 or missing gives "After Labels", 4 gives
        ' "Before Labels" and 2 gives "Don't Show". Any other number matches no branch and leaves
        ' the text as it was. The value is read again for each branch.
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).GetValue("ShowDriveLettersFirst", 0) = 0 Then
            ComboBox3.Text = "After Labels"
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).GetValue("ShowDriveLettersFirst", 0) = 4 Then
            ComboBox3.Text = "Before Labels"
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).GetValue("ShowDriveLettersFirst", 0) = 2 Then
            ComboBox3.Text = "Don't Show"
        End If

        ' TaskbarGlomLevel follows the same pattern: 2 gives "Never Group", 0 or missing gives
        ' "Always Group", and 1 gives "Group When Taskbar Is Full".
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).OpenSubKey("Advanced", True).GetValue("TaskbarGlomLevel", 0) = 2 Then
            ComboBox2.Text = "Never Group"
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).OpenSubKey("Advanced", True).GetValue("TaskbarGlomLevel", 0) = 0 Then
            ComboBox2.Text = "Always Group"
        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).OpenSubKey("Advanced", True).GetValue("TaskbarGlomLevel", 0) = 1 Then
            ComboBox2.Text = "Group When Taskbar Is Full"
        End If
        ' EnableAutoTray defaults to 1, so hideinactiveicons is checked when the value is absent.
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).GetValue("EnableAutoTray", 1) = 1 Then
            hideinactiveicons.Checked = True
        End If

        ' Start_JumpListItems, default 10, is written directly into the DomainUpDown text, so a
        ' stored 15 shows as "15".
        DomainUpDown2.Text = My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).OpenSubKey("Advanced", True).GetValue("Start_JumpListItems", 10)
        ' Inverted with a default of 0: showballoons is checked when TaskbarNoNotification is 0 or
        ' missing.
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("Explorer", True).GetValue("TaskbarNoNotification", 0) = 0 Then
            showballoons.Checked = True
        End If

        ' TaskbarSmallIcons checks usesmalltaskbaricons on 1.
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).OpenSubKey("Advanced", True).GetValue("TaskbarSmallIcons", 0) = 1 Then
            usesmalltaskbaricons.Checked = True
        End If
        ' SynchronousUserGroupPolicy defaults to 1, and disableupdatinggroup is checked only on 0.
        If My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("System", True).GetValue("SynchronousUserGroupPolicy", 1) = 0 Then
            disableupdatinggroup.Checked = True
        End If
        ' SecondLevelDataCache selects one of eight controls, and the first matching branch wins.
        ' When the stored data is a number, each string literal is converted for the late-bound
        ' comparison, so 2048 selects twomb. A missing value reads "1024" and selects onemb. A
        ' value outside the eight listed, such as 768, selects none.
        If My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Control", True).OpenSubKey("Session Manager", True).OpenSubKey("Memory Management", True).GetValue("SecondLevelDataCache", "1024") = "256" Then
            chothaimb.Checked = True
        ElseIf My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Control", True).OpenSubKey("Session Manager", True).OpenSubKey("Memory Management", True).GetValue("SecondLevelDataCache", "1024") = "512" Then
            halfmb.Checked = True
        ElseIf My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Control", True).OpenSubKey("Session Manager", True).OpenSubKey("Memory Management", True).GetValue("SecondLevelDataCache", "1024") = "1024" Then
            onemb.Checked = True
        ElseIf My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Control", True).OpenSubKey("Session Manager", True).OpenSubKey("Memory Management", True).GetValue("SecondLevelDataCache", "1024") = "2048" Then
            twomb.Checked = True
        ElseIf My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Control", True).OpenSubKey("Session Manager", True).OpenSubKey("Memory Management", True).GetValue("SecondLevelDataCache", "1024") = "3072" Then
            threemb.Checked = True
        ElseIf My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Control", True).OpenSubKey("Session Manager", True).OpenSubKey("Memory Management", True).GetValue("SecondLevelDataCache", "1024") = "4096" Then
            fourmb.Checked = True
        ElseIf My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Control", True).OpenSubKey("Session Manager", True).OpenSubKey("Memory Management", True).GetValue("SecondLevelDataCache", "1024") = "6144" Then
            sixmb.Checked = True
        ElseIf My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Control", True).OpenSubKey("Session Manager", True).OpenSubKey("Memory Management", True).GetValue("SecondLevelDataCache", "1024") = "8192" Then
            eightmb.Checked = True
        End If
        ' HideSCAHealth in the per-user Explorer policy checks removeactioncenter on 1.
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("Explorer").GetValue("HideSCAHealth", 0) = 1 Then
            removeactioncenter.Checked = True
        End If
        ' AutoReboot defaults to "1". When it equals 1, the combo selects "Automatically restart";
        ' any other value, such as 0, selects the blue-screen entry. These strings must match the
        ' combo's items.
        If My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Control", True).OpenSubKey("CrashControl", True).GetValue("AutoReboot", "1") = "1" Then
            ComboBox1.SelectedItem = "Automatically restart"
        Else
            ComboBox1.SelectedItem = "Show BSOD (Blue Screen of death)"
        End If
        ' Builds Shell\Bags\AllFolders\Shell one level per statement; each CreateSubKey makes the
        ' key that the next statement opens with OpenSubKey. "Software" and "SOFTWARE" name the
        ' same key because registry key names are not case-sensitive.
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Classes", True).OpenSubKey("Local Settings", True).OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("Shell", True).CreateSubKey("Bags")
        My.Computer.Registry.CurrentUser.OpenSubKey("SOFTWARE", True).OpenSubKey("Classes", True).OpenSubKey("Local Settings", True).OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("Shell", True).OpenSubKey("Bags", True).CreateSubKey("AllFolders")
        My.Computer.Registry.CurrentUser.OpenSubKey("SOFTWARE", True).OpenSubKey("Classes", True).OpenSubKey("Local Settings", True).OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("Shell", True).OpenSubKey("Bags", True).OpenSubKey("AllFolders", True).CreateSubKey("Shell")
        ' FolderType must read "NotSpecified" for the box to be checked; a missing value reads
        ' "0".
        If My.Computer.Registry.CurrentUser.OpenSubKey("SOFTWARE", True).OpenSubKey("Classes", True).OpenSubKey("Local Settings", True).OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("Shell", True).OpenSubKey("Bags", True).OpenSubKey("AllFolders", True).OpenSubKey("Shell", True).GetValue("FolderType", "0") = "NotSpecified" Then
            disableautomaticfolderviewdis.Checked = True
        End If
        ' Creates AlwaysUnloadDLL so that the next statement, which opens it with OpenSubKey,
        ' finds it. The key's unnamed default value must be 1 for the box to be checked.
        My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).CreateSubKey("AlwaysUnloadDLL")
        If My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).OpenSubKey("AlwaysUnloadDLL", True).GetValue("", 0) = 1 Then
            alwaysunloaddlls.Checked = True
        End If
        ' AutoEndTasks here and AutoRestartShell below each check their box on 1.
        If My.Computer.Registry.CurrentUser.OpenSubKey("Control Panel", True).OpenSubKey("Desktop", True).GetValue("AutoEndTasks", 0) = 1 Then
            autoendnonrespon.Checked = True
        End If
        If My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows NT", True).OpenSubKey("CurrentVersion", True).OpenSubKey("WinLogon", True).GetValue("AutoRestartShell", 0) = 1 Then
            restartshellauto.Checked = True
        End If
        ' Three timeouts feed the sliders, and the string defaults 2000, 20000 and 5000 are
        ' converted when assigned. WaitToKillServiceTimeout is read from ControlSet001 rather than
        ' CurrentControlSet. A value outside a slider's range makes that assignment fail, and it
        ' is skipped.
        firstbar.Value = My.Computer.Registry.CurrentUser.OpenSubKey("Control Panel", True).OpenSubKey("Desktop", True).GetValue("WaitToKillAppTimeout", "2000")
        secondbar.Value = My.Computer.Registry.LocalMachine.OpenSubKey("System", True).OpenSubKey("ControlSet001", True).OpenSubKey("Control", True).GetValue("WaitToKillServiceTimeout", "20000")
        thirdbar.Value = My.Computer.Registry.CurrentUser.OpenSubKey("Control Panel", True).OpenSubKey("Desktop", True).GetValue("HungAppTimeout", "5000")
        ' These labels copy the slider positions after loading, so they match whatever each slider
        ' ended up holding.
        first.Text = firstbar.Value
        second.Text = secondbar.Value
        third.Text = thirdbar.Value
        ' Creates Policies\WindowsUpdate and the Ultimate Taskbar Controller key. The latter must
        ' exist for the Space, Network and Vol reads further down, which use OpenSubKey.
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).CreateSubKey("WindowsUpdate")
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).CreateSubKey("Ultimate Taskbar Controller")
        ' ProductName shows "Unavailable" when the value is absent.
        os.Text = My.Computer.Registry.LocalMachine.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows NT", True).OpenSubKey("CurrentVersion", True).GetValue("ProductName", "Unavailable")
        ' This key is opened read-only, and processor 0 is the first CPU entry. GetValue has no
        ' default here, so a missing value yields Nothing.
        processor.Text = My.Computer.Registry.LocalMachine.OpenSubKey("HARDWARE\DESCRIPTION\System\CentralProcessor\0").GetValue("ProcessorNameString")
        ' Reports the bitness of the operating system, not of this process, so a 32-bit build of
        ' this program on 64-bit Windows still shows "64-bit".
        If Environment.Is64BitOperatingSystem Then
            systype.Text = "64-bit"
        Else
            systype.Text = "32-bit"
        End If
        ' 1048576 is 2^20, which turns bytes into MB. For example, 8589934592 bytes shows as 8192
        ' MB. The GB figure divides by 1073741824, which is 2^30, so the same memory shows as 8 GB.
        ram.Text = Math.Round((My.Computer.Info.TotalPhysicalMemory / 1048576), 0) & " MB/" & Math.Round((My.Computer.Info.TotalPhysicalMemory / 1073741824), 0) & " GB"
        ' Environment.UserName and Environment.MachineName give the signed-in account and the
        ' computer name.
        username.Text = Environment.UserName
        Compname.Text = Environment.MachineName
        ' These four logon policy reads use the string default "0", which is compared late-bound
        ' with a number, so a missing value converts to 0. CheckBox1 to CheckBox3 are checked on
        ' 1. CheckBox4 is inverted and is checked when shutdownwithoutlogon is 0 or missing.
        If My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("System").GetValue("DisplayLastLogonInfo", "0") = 1 Then
            CheckBox1.Checked = True
        End If
        If My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("System").GetValue("dontdisplaylastusername", "0") = 1 Then
            CheckBox2.Checked = True
        End If
        If My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("System").GetValue("scforceoption", "0") = 1 Then
            CheckBox3.Checked = True
        End If
        If My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("System").GetValue("shutdownwithoutlogon", "0") = 0 Then
            CheckBox4.Checked = True
        End If
        ' The legal notice caption and text are copied into the boxes and are blank when absent.
        ' The System key is reached by OpenSubKey, which the CreateSubKey calls just above have
        ' made sure exists.
        TextBox1.Text = My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("System", True).GetValue("legalnoticecaption", "")
        RichTextBox1.Text = My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("System", True).GetValue("legalnoticetext", "")
        ' DisableRegistryTools and DisableTaskMgr sit in the per-user System policy key, which is
        ' created if missing, and each checks its box on 1.
        If My.Computer.Registry.CurrentUser.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("System").GetValue("DisableRegistryTools", 0) = 1 Then
            disableregedit.Checked = True
        End If
        If My.Computer.Registry.CurrentUser.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("System").GetValue("DisableTaskMgr", "0") = 1 Then
            disabletskmngr.Checked = True
        End If
        ' NoControlPanel is read from the machine-wide Explorer policy, unlike the per-user reads
        ' around it.
        If My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("Explorer").GetValue("NoControlPanel", "0") = 1 Then
            disablecontrlpanel.Checked = True
        End If
        ' DisableCMD checks the box only on exactly 1; other values such as 2 leave it unchanged.
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Policies", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).CreateSubKey("System").GetValue("DisableCMD", "0") = 1 Then
            disablecmndprompt.Checked = True
        End If
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).CreateSubKey("Explorer").GetValue("NoWinKeys", "0") = 1 Then
            disablewinkeyshortcuts.Checked = True
        End If
        If My.Computer.Registry.CurrentUser.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).CreateSubKey("System").GetValue("NoDispAppearancePage", 0) = 1 Then
            disablecolorandappear.Checked = True
        End If
        ' DisableConfig is compared with the string "1". A numeric 1 also matches, because the
        ' late-bound comparison converts the string.
        If My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Policies", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows NT", True).CreateSubKey("SystemRestore").GetValue("DisableConfig", "0") = "1" Then
            disablesysrestore.Checked = True
        End If
        ' NoTrayItemsDisplay and HideClock are per-user Explorer policy flags, each checked on 1.
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("Explorer").GetValue("NoTrayItemsDisplay", 0) = 1 Then
            notifyarea.Checked = True
        End If
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software").OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("Explorer").GetValue("HideClock", 0) = 1 Then
            clockforever.Checked = True
        End If
        ' Space, Network and Vol are read from the Ultimate Taskbar Controller key created
        ' earlier. Each checks its box only when it equals "0"; a missing value reads "1" and
        ' leaves the box unchanged.
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Ultimate Taskbar Controller", True).GetValue("Space", "1") = "0" Then
            space.Checked = True
        End If
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Ultimate Taskbar Controller", True).GetValue("Network", "1") = "0" Then
            network.Checked = True
        End If
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Ultimate Taskbar Controller", True).GetValue("Vol", "1") = "0" Then
            volume.Checked = True
        End If
        ' ExtendedUIHoverTime defaults to "400", and the val label then mirrors the slider.
        delaytime.Value = My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).OpenSubKey("Advanced", True).GetValue("ExtendedUIHoverTime", "400")
        val.Text = delaytime.Value
        ' The thumbnail size and margin values under Taskband default to "200" and "16". Taskband
        ' is opened with OpenSubKey, so if it is missing all six statements are skipped and the
        ' sliders keep their designer positions.
        minthumbnail.Value = My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).OpenSubKey("Taskband", True).GetValue("MinThumbSizePx", "200")
        maxthumbnail.Value = My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).OpenSubKey("Taskband", True).GetValue("MaxThumbSizePx", "200")
        topmargin.Value = My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).OpenSubKey("Taskband", True).GetValue("TopMarginPx", "16")
        bottommargin.Value = My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).OpenSubKey("Taskband", True).GetValue("BottomMarginPx", "16")
        leftmargin.Value = My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).OpenSubKey("Taskband", True).GetValue("LeftMarginPx", "16")
        rightmargin.Value = My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).OpenSubKey("Taskband", True).GetValue("RightMarginPx", "16")
        slide1.Text = minthumbnail.Value
        slide11.Text = maxthumbnail.Value
        slide2.Text = topmargin.Value
        slide3.Text = bottommargin.Value
        slide4.Text = leftmargin.Value
        slide5.Text = rightmargin.Value
        ' Runs last so that it sees enableslideshow as loaded from SlideshowEnabled. The three
        ' slideshow options can be used only while the slideshow box is checked.
        If enableslideshow.Checked = True Then
            sevenonbattery.Enabled = True
            usethosepicswhich.Enabled = True
            slideshowdura.Enabled = True
        Else
            sevenonbattery.Enabled = False
            usethosepicswhich.Enabled = False
            slideshowdura.Enabled = False
        End If
    End Sub

End Class
