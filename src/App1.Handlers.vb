' Event handlers for a Windows Forms tweak window. Side links call ShowPages to swap which tab
' pages are shown, and each slider's Scroll event copies its value into a companion label. The
' reset buttons put controls back to default values without writing anything. Other handlers act
' on the system directly: WMI calls for a restore point and the experience score, registry edits,
' and starting external programs and web pages. NotifyIcon1 gives most of the feedback, and Timer1
' keeps showing the "applied" balloon until its BalloonTipShown event stops the timer. AllPages is
' the single page list that both page switching and the full reset walk through.
Partial Public Class App1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Asks WMI for a restore point and reports the result with the tray balloon or a message box.
    ''' On Error Resume Next swallows every error. If GetObject fails, objWMIService stays Nothing,
    ''' so only the "Processing" balloon appears and no failure is reported.
    ''' </summary>
    Private Sub CreateSystemRestorePoint()
        On Error Resume Next
        ' The moniker binds to the SystemRestore class in the root\default namespace of the local
        ' machine ("." is the local computer).
        Dim objWMIService As Object = GetObject("winmgmts:\\.\root\default:Systemrestore")
        ' The balloon is shown before the WMI call, so it appears even when the call later fails
        ' or is skipped.
        NotifyIcon1.ShowBalloonTip(5000, "Processing...", "We are just processing your request to create a system restore point.", ToolTipIcon.Info)
        If Not objWMIService Is Nothing Then
            ' The two numbers are passed as the restore point type and event type, in that order.
            ' A return of 0 is taken as success. When the call throws, objItem stays Nothing, which
            ' would also equal 0, so it is reported as failed.
            Dim objItem = objWMIService.CreateRestorePoint("UWT Restore Point", 0, 100)
            If objItem IsNot Nothing AndAlso objItem = 0 Then
                NotifyIcon1.ShowBalloonTip(6000, "Finished!", "Successfully created a restore point!", ToolTipIcon.Info)
            Else
                MsgBox("Failed!", MsgBoxStyle.Critical)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shows the Windows Experience Index base score in wei. If GetObject fails, the label keeps
    ''' "Not Available".
    ''' </summary>
    Private Sub ShowExperienceIndex()
        On Error Resume Next
        Dim objWMIService As Object = GetObject("winmgmts:\\.\root\cimv2")
        If Not objWMIService Is Nothing Then
            ' Win32_WinSAT is enumerated with a loop. If several instances came back, the last one
            ' would win; with none, the label keeps its text.
            For Each objItem In objWMIService.ExecQuery("Select * From Win32_WinSAT")
                wei.Text = objItem.WinSPRLevel
            Next
        End If
    End Sub

    ''' <summary>
    ''' Removes the current user's Control Panel\Usage registry tree. The key is opened writable
    ''' because DeleteSubKeyTree needs write access on the parent.
    ''' </summary>
    Private Sub clearrecentlistitems_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clearrecentlistitems.Click
        ' Passing False as the second argument makes DeleteSubKeyTree do nothing when Usage is
        ' already absent, so a repeated click doesn't throw for that reason.
        My.Computer.Registry.CurrentUser.OpenSubKey("Control Panel", True).DeleteSubKeyTree("Usage", False)
        NotifyIcon1.ShowBalloonTip(6000, "Finished...", "You may need to end PC Settings task from Task Manager to see changes!", ToolTipIcon.Info)
    End Sub

    Private Sub sideabout_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles sideabout.LinkClicked
        ' Each side link passes itself, so ShowPages can bold it and decide whether the tweak
        ' buttons are shown.
        ShowPages(sideabout, About)
    End Sub

    Private Sub sidesysinfo_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles sidesysinfo.LinkClicked
        ShowPages(sidesysinfo, SysInfo)
    End Sub

    Private Sub sidecustomiza_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles sidecustomiza.LinkClicked
        ' Customization spans three pages. AddRange adds them in argument order, so taskbar1
        ' becomes the first tab here.
        ShowPages(sidecustomiza, taskbar1, WindowsExplorer, Windows8)
    End Sub

    Private Sub sideuser_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles sideuser.LinkClicked
        ShowPages(sideuser, Logon)
    End Sub

    Private Sub sideperformance_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles sideperformance.LinkClicked
        ShowPages(sideperformance, Performance)
    End Sub

    Private Sub sidesecurity_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles sidesecurity.LinkClicked
        ShowPages(sidesecurity, Security)
    End Sub

    Private Sub sideie_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles sideie.LinkClicked
        ShowPages(sideie, ie)
    End Sub

    Private Sub sideadditional_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles sideadditional.LinkClicked
        ' Additional tweaks also spans two pages, shown in this order.
        ShowPages(sideadditional, AdditionalTweaks, additionmetro)
    End Sub

    ''' <summary>
    ''' Shows the given pages alone. Only the clicked side link becomes bold; all side links take
    ''' sidesysinfo's family and size. Every page is removed first, so the pages shown before go
    ''' whichever they were; removing a page that is not present does nothing. Apply, Close,
    ''' Restore Defaults and Create Restore Point show on the tweak pages only, not on System
    ''' Information and About.
    ''' </summary>
    Private Sub ShowPages(ByVal link As LinkLabel, ByVal ParamArray pages() As TabPage)
        ' The array must hold every side link. A new link left out of it would keep its old font
        ' style when another link is clicked.
        For Each side As LinkLabel In {sidesysinfo, sidecustomiza, sideuser, sideperformance, sidesecurity, sideadditional, sideie, sideabout}
            ' A new Font is built for each link from sidesysinfo's current font. Clicking
            ' sideuser, for example, gives sideuser a Bold font and every other link Regular, all
            ' at sidesysinfo's size.
            side.Font = New Font(sidesysinfo.Font.FontFamily, sidesysinfo.Font.Size, If(side Is link, FontStyle.Bold, FontStyle.Regular))
        Next
        ' Pages are removed through AllPages rather than by clearing TabControl1. A page missing
        ' from that list would therefore stay visible next to the new ones.
        For Each page As TabPage In AllPages()
            TabControl1.TabPages.Remove(page)
        Next
        TabControl1.TabPages.AddRange(pages)
        ' Button5 runs CreateSystemRestorePoint and Button3 closes the form. All four buttons
        ' follow this one flag, so they always appear or hide together.
        Dim tweaks As Boolean = link IsNot sidesysinfo AndAlso link IsNot sideabout
        Button5.Visible = tweaks
        Button4.Visible = tweaks
        Button3.Visible = tweaks
        Button1.Visible = tweaks
    End Sub

    ''' <summary>Every page of TabControl1, shown or not.</summary>
    Private Function AllPages() As TabPage()
        ' A new eleven-element array is built on each call. Any page passed to ShowPages must also
        ' be listed here, or it is neither removed on page switches nor reached by Button4's
        ' uncheck walk.
        Return {SysInfo, Logon, taskbar1, Security, Performance, WindowsExplorer, AdditionalTweaks, Windows8, About, additionmetro, ie}
    End Function

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        CreateSystemRestorePoint()
    End Sub

    ''' <summary>
    ''' Puts the taskbar thumbnail group back to the defaults App1_Load uses for missing values:
    ''' 200 px thumbnails, 16 px margins and a 400 ms hover delay. Apply writes them.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        minthumbnail.Value = 200
        maxthumbnail.Value = 200
        topmargin.Value = 16
        bottommargin.Value = 16
        leftmargin.Value = 16
        rightmargin.Value = 16
        delaytime.Value = 400
        ' Setting Value from code does not raise the Scroll handlers below, so each companion
        ' label is updated here by hand. The Integer value is converted to its text, such as 200
        ' to "200".
        slide1.Text = minthumbnail.Value
        slide11.Text = maxthumbnail.Value
        slide2.Text = topmargin.Value
        slide3.Text = bottommargin.Value
        slide4.Text = leftmargin.Value
        slide5.Text = rightmargin.Value
        val.Text = delaytime.Value
    End Sub

    ''' <summary>
    ''' Puts every tweak control back to the state App1_Load gives it when none of the values it
    ''' reads exist. Every box is unchecked, then the boxes whose check passes on the default of
    ''' its GetValue are checked again. The other controls take those defaults; the home page
    ''' keeps its text, whose default is only "Error". Nothing is written: Apply does that.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' The walk covers every page, including pages currently removed from TabControl1. Removed
        ' pages still own their controls, so their boxes are cleared too.
        For Each page As TabPage In AllPages()
            UncheckBoxes(page)
        Next
        ' This list is the complete set of boxes that are on by default. Every other CheckBox on
        ' any page ends up unchecked.
        For Each box As CheckBox In {showstatusbar, autorestart, enablesmartscreen, dontreplacecmd, enableautoim, allowrunningexec, checkexecsign, usesoftwarerendering, enablesomooth, enabledonottrac, warnonclosingmultiple, enabledetectionof, notifywhendownloadcompletes, showcharms, switchbtwrecentapps, enablefirstsignin, useautoplayforall, hideinactiveicons, showballoons, CheckBox4, addopencommand}
            box.Checked = True
        Next
        onemb.Checked = True
        ' As in App1_Load, the slideshow options are disabled while the slideshow box is unchecked.
        sevenonbattery.Enabled = False
        usethosepicswhich.Enabled = False
        slideshowdura.Enabled = False
        slideshowdura.Value = 0
        notificationsdisplay.Value = 5
        ' The label is written here because the Scroll handler doesn't run for a value set in
        ' code. With the default of 5, it reads "5 sec".
        Label46.Text = notificationsdisplay.Value & " sec"
        scrollbarwidth.Value = 255
        ' The number is converted to its string form, so the box shows "0". The same applies to
        ' dpiscale showing "96" and DomainUpDown2 showing "10".
        changewindowpaddingsize.Text = 0
        dpiscale.Text = 96
        DomainUpDown2.Text = 10
        blinkingcursorwidth.Value = 1
        cursorblinkingtime.Value = 530
        lefttoright.Value = 0
        righttoleft.Value = 0
        usernameslide.Value = 0
        userpictureslide.Value = 0
        ' These four labels mirror their sliders by hand for the same reason as above; each shows
        ' "0" after the reset.
        textlefttoright.Text = lefttoright.Value
        textrighttoleft.Text = righttoleft.Value
        textusernameslide.Text = usernameslide.Value
        textuserpicture.Text = userpictureslide.Value
        firstbar.Value = 2000
        secondbar.Value = 20000
        thirdbar.Value = 5000
        ' The three labels show 2000, 20000 and 5000, the values just set on the bars.
        first.Text = firstbar.Value
        second.Text = secondbar.Value
        third.Text = thirdbar.Value
        ' Reuses the thumbnail group's defaults instead of repeating them. Button2_Click ignores
        ' both arguments, so passing this handler's sender is harmless.
        Button2_Click(sender, e)
        ComboBox1.SelectedItem = "Automatically restart"
        ComboBox2.Text = "Always Group"
        ComboBox3.Text = "After Labels"
        TextBox1.Text = ""
        RichTextBox1.Text = ""
    End Sub

    ''' <summary>
    ''' Clears boxes depth first through every nested container. A CheckBox inside a GroupBox on a
    ''' page, for example, is reached on the second level of recursion. Controls that are not of
    ''' type CheckBox are left as they are.
    ''' </summary>
    Private Sub UncheckBoxes(ByVal parent As Control)
        For Each child As Control In parent.Controls
            If TypeOf child Is CheckBox Then
                CType(child, CheckBox).Checked = False
            End If
            UncheckBoxes(child)
        Next
    End Sub

    ''' <summary>
    ''' This handler, Label21 and PictureBox3 all open the same web page through Process.Start,
    ''' which hands the address to the shell.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("http://www.tweaks.example/")
    End Sub

    Private Sub Label21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label21.Click
        System.Diagnostics.Process.Start("http://www.tweaks.example/")
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        System.Diagnostics.Process.Start("http://www.tweaks.example/")
    End Sub

    Private Sub LinkLabel2_LinkClicked_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        System.Diagnostics.Process.Start("http://www.devsite.example/")
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The icon is made visible before the balloon is requested, because a balloon tip shows
        ' only for a visible tray icon.
        NotifyIcon1.Visible = True
        NotifyIcon1.ShowBalloonTip(5000, "You're done!", "You have successfully applied the tweaks!", ToolTipIcon.Info)
    End Sub

    Private Sub NotifyIcon1_BalloonTipShown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NotifyIcon1.BalloonTipShown
        ' Stopping the timer at the first shown balloon means each start of Timer1 produces the
        ' "applied" balloon once, not on every tick.
        Timer1.Stop()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Errors are ignored, so if the program cannot be started, nothing is shown to the user.
        On Error Resume Next
        System.Diagnostics.Process.Start("C:\Windows\System32\UserAccountControlSettings.exe")
    End Sub

    ''' <summary>
    ''' Scroll fires only when the user moves the slider. The value is joined with " sec", so 7
    ''' becomes "7 sec".
    ''' </summary>
    Private Sub notificationsdisplay_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles notificationsdisplay.Scroll
        Label46.Text = notificationsdisplay.Value & " sec"
    End Sub

    Private Sub firstbar_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles firstbar.Scroll
        first.Text = firstbar.Value
    End Sub

    Private Sub secondbar_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles secondbar.Scroll
        second.Text = secondbar.Value
    End Sub

    Private Sub thirdbar_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles thirdbar.Scroll
        third.Text = thirdbar.Value
    End Sub

    ''' <summary>
    ''' This and the handlers below copy a slider's Integer value into its label as text, matching
    ''' what Button2 and Button4 do by hand.
    ''' </summary>
    Private Sub delaytime_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles delaytime.Scroll
        val.Text = delaytime.Value
    End Sub

    Private Sub minthumbnail_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles minthumbnail.Scroll
        slide1.Text = minthumbnail.Value
    End Sub

    Private Sub maxthumbnail_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maxthumbnail.Scroll
        slide11.Text = maxthumbnail.Value
    End Sub

    Private Sub topmargin_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles topmargin.Scroll
        slide2.Text = topmargin.Value
    End Sub

    Private Sub bottommargin_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bottommargin.Scroll
        slide3.Text = bottommargin.Value
    End Sub

    Private Sub leftmargin_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles leftmargin.Scroll
        slide4.Text = leftmargin.Value
    End Sub

    Private Sub rightmargin_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rightmargin.Scroll
        slide5.Text = rightmargin.Value
    End Sub

    Private Sub lefttoright_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lefttoright.Scroll
        textlefttoright.Text = lefttoright.Value
    End Sub

    Private Sub righttoleft_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles righttoleft.Scroll
        textrighttoleft.Text = righttoleft.Value
    End Sub

    Private Sub usernameslide_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles usernameslide.Scroll
        textusernameslide.Text = usernameslide.Value
    End Sub

    Private Sub userpictureslide_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles userpictureslide.Scroll
        textuserpicture.Text = userpictureslide.Value
    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        System.Diagnostics.Process.Start("http://forum.tweaks.example/freeware/35684-support-ultimate-windows-tweaker-3-0-a.html")
    End Sub

    Private Sub LinkLabel4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        ' On Error Resume Next covers every step below. A failed download or read just continues
        ' to the next line, so the result depends on the comparisons that follow.
        On Error Resume Next
        ' IsAvailable reports only whether a network connection is up. It does not check that the
        ' download server is reachable.
        If My.Computer.Network.IsAvailable Then
            ' Any file left from an earlier check is removed first, so a failed download cannot be
            ' mistaken for a fresh one. A missing file at this point is simply ignored.
            My.Computer.FileSystem.DeleteFile("C:\x2.txt")
            NotifyIcon1.ShowBalloonTip(6000, "Downloading...", "We are downloading a small file to check for updates.", ToolTipIcon.Info)
            My.Computer.Network.DownloadFile("http://www.tweaks.example/downloads/x1.txt", "C:\x2.txt")
            ' If reading fails, the assignment never completes and latestVersion stays Nothing. A
            ' VB string comparison treats Nothing as equal to "", so that case reaches "Failed!"
            ' below.
            Dim latestVersion As String = My.Computer.FileSystem.ReadAllText("C:\x2.txt")
            If latestVersion = My.Application.Info.Version.ToString Then
                MsgBox("You're already on up-to-date version!", MsgBoxStyle.Information)
            ElseIf latestVersion = "" Then
                MsgBox("Failed!", MsgBoxStyle.Critical)
            Else
                ' Or combines the icon and Yes/No button flags. Only a Yes answer opens the
                ' download page.
                If MsgBox("Ultimate Windows Tweaker " & latestVersion & " is available for download!" & Environment.NewLine & Environment.NewLine & "Do you want to update?", MsgBoxStyle.Information Or MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    System.Diagnostics.Process.Start("http://www.tweaks.example/ultimate-windows-tweaker-3-windows-8")
                End If
            End If
            ' The downloaded file is removed once it has been read.
            My.Computer.FileSystem.DeleteFile("C:\x2.txt")
        Else
            MsgBox("Internet connection is unavailable!", MsgBoxStyle.Critical)
        End If
    End Sub

    Private Sub LinkLabel5_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        System.Diagnostics.Process.Start("http://www.tweaks.example/submit-bugs-ultimate-windows-tweaker")
    End Sub

    Private Sub LinkLabel6_LinkClicked_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel6.LinkClicked
        System.Diagnostics.Process.Start("http://www.tweaks.example/ultimate-windows-tweaker-3-windows-8")
    End Sub

    Private Sub removeshortarrows_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles removeshortarrows.Click
        ' The button's own text holds the toggle state. The "Restore" caption means the arrows are
        ' currently removed, so this branch deletes the override value and puts the caption back
        ' to "Remove".
        If removeshortarrows.Text = "Restore Shortcut Arrows From Shortcut Icons" Then
            removeshortarrows.Text = "Remove Shortcut Arrows From Shortcut Icons"
            ' CreateSubKey opens Shell Icons, or creates it when absent. DeleteValue with False
            ' does nothing when value "29" is already missing.
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).CreateSubKey("Shell Icons").DeleteValue("29", False)
        Else
            removeshortarrows.Text = "Restore Shortcut Arrows From Shortcut Icons"
            ' Value "29" is set to "empty.ico,0", which names icon index 0 of that file.
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).CreateSubKey("Shell Icons").SetValue("29", "empty.ico,0", Microsoft.Win32.RegistryValueKind.String)
        End If
        ' Error suppression starts here, so it covers only the shell restart below and not the
        ' registry writes above.
        On Error Resume Next
        ' Every explorer process is ended, because the shell picks up the icon change only when it
        ' starts again.
        For Each P As Process In System.Diagnostics.Process.GetProcessesByName("EXPLORER")
            P.Kill()
            ' This waits for each process to exit while still pumping window messages, so the form
            ' keeps repainting during the wait.
            While Not P.HasExited
                Application.DoEvents() 'Prevent Form Lock
            End While
        Next
    End Sub

    Private Sub recovery_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles recovery.Click
        ' Shell runs the control command to open the Recovery item of Control Panel in a minimized
        ' window that has focus.
        Shell("control /name Microsoft.Recovery", AppWinStyle.MinimizedFocus)
    End Sub

    Private Sub sfcscan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sfcscan.Click
        ' The balloon comes before the scan because the Shell call below blocks until the scan
        ' ends.
        NotifyIcon1.ShowBalloonTip(15000, "Continue", "The scan has started. It will take few minutes to complete. Until then you can continue your work.", ToolTipIcon.Info)
        ' The third argument, True, makes Shell wait for sfc to exit. This handler, and the form's
        ' UI thread with it, stays busy for the whole scan.
        Shell("sfc /scannow", AppWinStyle.NormalFocus, True)
    End Sub

    Private Sub App1_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' The WMI query runs once the form is first shown, so any delay from it happens after the
        ' window is already visible.
        ShowExperienceIndex()
    End Sub

End Class
