Partial Class App1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(App1))
        '
        'disableprinterspool
        '
        Me.disableprinterspool.Location = New System.Drawing.Point(391, 316)
        Me.disableprinterspool.Margin = New System.Windows.Forms.Padding(2)
        Me.disableprinterspool.Name = "disableprinterspool"
        Me.disableprinterspool.Size = New System.Drawing.Size(192, 19)
        Me.disableprinterspool.TabIndex = 3
        Me.disableprinterspool.Text = "Disable Printer Spooling Service"
        Me.ToolTip12.SetToolTip(Me.disableprinterspool, "Printer Spooling service controls the print jobs. Disabling this service will cau" & _
        "se printers not be shown.")
        Me.disableprinterspool.UseVisualStyleBackColor = True
        '
        'disablesuperfe
        '
        Me.disablesuperfe.AutoSize = True
        Me.disablesuperfe.Location = New System.Drawing.Point(391, 292)
        Me.disablesuperfe.Margin = New System.Windows.Forms.Padding(2)
        Me.disablesuperfe.Name = "disablesuperfe"
        Me.disablesuperfe.Size = New System.Drawing.Size(164, 19)
        Me.disablesuperfe.TabIndex = 3
        Me.disablesuperfe.Text = "Disable Superfetch Service"
        Me.ToolTip12.SetToolTip(Me.disablesuperfe, "Disabling superfetch service on a hard disk drive will slow down the boot but it " & _
        "would be beneficial for SSD users.")
        Me.disablesuperfe.UseVisualStyleBackColor = True
        '
        'disableprefetchser
        '
        Me.disableprefetchser.AutoSize = True
        Me.disableprefetchser.Location = New System.Drawing.Point(391, 268)
        Me.disableprefetchser.Margin = New System.Windows.Forms.Padding(2)
        Me.disableprefetchser.Name = "disableprefetchser"
        Me.disableprefetchser.Size = New System.Drawing.Size(151, 19)
        Me.disableprefetchser.TabIndex = 3
        Me.disableprefetchser.Text = "Disable Prefetch Service"
        Me.ToolTip12.SetToolTip(Me.disableprefetchser, "Prefetch service boost up the startup of programs however it increases Windows Bo" & _
        "ot Time. Using this option, the boot time will increase.")
        Me.disableprefetchser.UseVisualStyleBackColor = True
        '
        'disablewinsecuritycenterservice
        '
        Me.disablewinsecuritycenterservice.AutoSize = True
        Me.disablewinsecuritycenterservice.Location = New System.Drawing.Point(391, 244)
        Me.disablewinsecuritycenterservice.Margin = New System.Windows.Forms.Padding(2)
        Me.disablewinsecuritycenterservice.Name = "disablewinsecuritycenterservice"
        Me.disablewinsecuritycenterservice.Size = New System.Drawing.Size(239, 19)
        Me.disablewinsecuritycenterservice.TabIndex = 3
        Me.disablewinsecuritycenterservice.Text = "Disable Windows Security Center Service"
        Me.ToolTip12.SetToolTip(Me.disablewinsecuritycenterservice, "It will disable Security Services of Windows itself (Not Recommended).")
        Me.disablewinsecuritycenterservice.UseVisualStyleBackColor = True
        '
        'disabletabletinout
        '
        Me.disabletabletinout.AutoSize = True
        Me.disabletabletinout.Location = New System.Drawing.Point(391, 220)
        Me.disabletabletinout.Margin = New System.Windows.Forms.Padding(2)
        Me.disabletabletinout.Name = "disabletabletinout"
        Me.disabletabletinout.Size = New System.Drawing.Size(171, 19)
        Me.disabletabletinout.TabIndex = 3
        Me.disabletabletinout.Text = "Disable Tablet Input Service"
        Me.ToolTip12.SetToolTip(Me.disabletabletinout, "It will disable the services related with on-screen keyboard.")
        Me.disabletabletinout.UseVisualStyleBackColor = True
        '
        'disablewintime
        '
        Me.disablewintime.AutoSize = True
        Me.disablewintime.Location = New System.Drawing.Point(391, 196)
        Me.disablewintime.Margin = New System.Windows.Forms.Padding(2)
        Me.disablewintime.Name = "disablewintime"
        Me.disablewintime.Size = New System.Drawing.Size(186, 19)
        Me.disablewintime.TabIndex = 3
        Me.disablewintime.Text = "Disable Windows Time Service"
        Me.ToolTip12.SetToolTip(Me.disablewintime, "It will disable services related to Windows Time.")
        Me.disablewintime.UseVisualStyleBackColor = True
        '
        'autoendnonrespon
        '
        Me.autoendnonrespon.AutoSize = True
        Me.autoendnonrespon.Location = New System.Drawing.Point(13, 196)
        Me.autoendnonrespon.Margin = New System.Windows.Forms.Padding(2)
        Me.autoendnonrespon.Name = "autoendnonrespon"
        Me.autoendnonrespon.Size = New System.Drawing.Size(219, 19)
        Me.autoendnonrespon.TabIndex = 3
        Me.autoendnonrespon.Text = "Auto-End Non Responsive Programs"
        Me.ToolTip12.SetToolTip(Me.autoendnonrespon, "When a program becomes unresponsive, this option will help you in killing it")
        Me.autoendnonrespon.UseVisualStyleBackColor = True
        '
        'third
        '
        Me.third.AutoSize = True
        Me.third.Location = New System.Drawing.Point(590, 145)
        Me.third.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.third.Name = "third"
        Me.third.Size = New System.Drawing.Size(47, 15)
        Me.third.TabIndex = 2
        Me.third.Text = "Label25"
        '
        'second
        '
        Me.second.AutoSize = True
        Me.second.Location = New System.Drawing.Point(590, 91)
        Me.second.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.second.Name = "second"
        Me.second.Size = New System.Drawing.Size(47, 15)
        Me.second.TabIndex = 2
        Me.second.Text = "Label25"
        '
        'thirdbar
        '
        Me.thirdbar.BackColor = System.Drawing.Color.White
        Me.thirdbar.Location = New System.Drawing.Point(11, 149)
        Me.thirdbar.Margin = New System.Windows.Forms.Padding(2)
        Me.thirdbar.Maximum = 5000
        Me.thirdbar.Name = "thirdbar"
        Me.thirdbar.Size = New System.Drawing.Size(570, 45)
        Me.thirdbar.TabIndex = 1
        Me.thirdbar.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'first
        '
        Me.first.AutoSize = True
        Me.first.Location = New System.Drawing.Point(590, 35)
        Me.first.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.first.Name = "first"
        Me.first.Size = New System.Drawing.Size(47, 15)
        Me.first.TabIndex = 2
        Me.first.Text = "Label25"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(9, 121)
        Me.Label26.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(353, 15)
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "Waiting time to kill non-responding applications (in milliseconds)"
        '
        'secondbar
        '
        Me.secondbar.BackColor = System.Drawing.Color.White
        Me.secondbar.Location = New System.Drawing.Point(11, 91)
        Me.secondbar.Margin = New System.Windows.Forms.Padding(2)
        Me.secondbar.Maximum = 20000
        Me.secondbar.Name = "secondbar"
        Me.secondbar.Size = New System.Drawing.Size(570, 45)
        Me.secondbar.TabIndex = 1
        Me.secondbar.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(9, 61)
        Me.Label25.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(315, 15)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "Waiting time to end services at shutdown (in milliseconds)"
        '
        'firstbar
        '
        Me.firstbar.BackColor = System.Drawing.Color.White
        Me.firstbar.Location = New System.Drawing.Point(11, 34)
        Me.firstbar.Margin = New System.Windows.Forms.Padding(2)
        Me.firstbar.Maximum = 20000
        Me.firstbar.Name = "firstbar"
        Me.firstbar.Size = New System.Drawing.Size(570, 45)
        Me.firstbar.TabIndex = 1
        Me.firstbar.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(9, 8)
        Me.Label24.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(403, 15)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "Waiting time to kill applications timeout during shutdown (in milliseconds)"
        '
        'WindowsExplorer
        '
        Me.WindowsExplorer.Controls.Add(Me.removeshortarrows)
        Me.WindowsExplorer.Controls.Add(Me.removeshortc)
        Me.WindowsExplorer.Controls.Add(Me.delpagefile)
        Me.WindowsExplorer.Controls.Add(Me.disableaeropeek)
        Me.WindowsExplorer.Controls.Add(Me.GroupBox20)
        Me.WindowsExplorer.Controls.Add(Me.ComboBox3)
        Me.WindowsExplorer.Controls.Add(Me.Label20)
        Me.WindowsExplorer.Controls.Add(Me.changewindowpaddingsize)
        Me.WindowsExplorer.Controls.Add(Me.Label40)
        Me.WindowsExplorer.Controls.Add(Me.enablecheckbox)
        Me.WindowsExplorer.Controls.Add(Me.restorelastopened)
        Me.WindowsExplorer.Controls.Add(Me.lastactivewindow)
        Me.WindowsExplorer.Controls.Add(Me.showstatusbar)
        Me.WindowsExplorer.Controls.Add(Me.disableaerosnap)
        Me.WindowsExplorer.Controls.Add(Me.disableaeroshake)
        Me.WindowsExplorer.Controls.Add(Me.launchfoldersina)
        Me.WindowsExplorer.Controls.Add(Me.hidepreviewpane)
        Me.WindowsExplorer.Controls.Add(Me.disablefullrowsel)
        Me.WindowsExplorer.Controls.Add(Me.disableinfotipfor)
        Me.WindowsExplorer.Controls.Add(Me.dontshowlowdisk)
        Me.WindowsExplorer.Controls.Add(Me.enableautocolorization)
        Me.WindowsExplorer.Controls.Add(Me.showwindowsversion)
        Me.WindowsExplorer.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.WindowsExplorer.Location = New System.Drawing.Point(4, 24)
        Me.WindowsExplorer.Margin = New System.Windows.Forms.Padding(2)
        Me.WindowsExplorer.Name = "WindowsExplorer"
        Me.WindowsExplorer.Size = New System.Drawing.Size(669, 487)
        Me.WindowsExplorer.TabIndex = 11
        Me.WindowsExplorer.Text = "File Explorer"
        Me.WindowsExplorer.UseVisualStyleBackColor = True
        '
        'removeshortarrows
        '
        Me.removeshortarrows.Location = New System.Drawing.Point(16, 219)
        Me.removeshortarrows.Name = "removeshortarrows"
        Me.removeshortarrows.Size = New System.Drawing.Size(275, 27)
        Me.removeshortarrows.TabIndex = 19
        Me.removeshortarrows.Text = "Remove Shortcut Arrows From Shortcut Icons"
        Me.removeshortarrows.UseVisualStyleBackColor = True
        '
        'removeshortc
        '
        Me.removeshortc.AutoSize = True
        Me.removeshortc.Location = New System.Drawing.Point(404, 193)
        Me.removeshortc.Name = "removeshortc"
        Me.removeshortc.Size = New System.Drawing.Size(264, 19)
        Me.removeshortc.TabIndex = 0
        Me.removeshortc.Text = "Remove ""-Shortcut"" Suffix For New Shortcuts"
        Me.ToolTip12.SetToolTip(Me.removeshortc, "New shortcuts won't have ""-Shortcut"" suffix after using this tweak.")
        Me.removeshortc.UseVisualStyleBackColor = True
        '
        'delpagefile
        '
        Me.delpagefile.AutoSize = True
        Me.delpagefile.Location = New System.Drawing.Point(16, 193)
        Me.delpagefile.Name = "delpagefile"
        Me.delpagefile.Size = New System.Drawing.Size(176, 19)
        Me.delpagefile.TabIndex = 0
        Me.delpagefile.Text = "Delete Pagefile At Shutdown"
        Me.ToolTip12.SetToolTip(Me.delpagefile, "This will help you protecting your unsecured data by deleting pagefile which cont" & _
        "ains that data.")
        Me.delpagefile.UseVisualStyleBackColor = True
        '
        'disableaeropeek
        '
        Me.disableaeropeek.AutoSize = True
        Me.disableaeropeek.Location = New System.Drawing.Point(16, 63)
        Me.disableaeropeek.Margin = New System.Windows.Forms.Padding(2)
        Me.disableaeropeek.Name = "disableaeropeek"
        Me.disableaeropeek.Size = New System.Drawing.Size(162, 19)
        Me.disableaeropeek.TabIndex = 18
        Me.disableaeropeek.Text = "Disable Aero Peek Feature"
        Me.ToolTip12.SetToolTip(Me.disableaeropeek, "This option will disable the preview of desktop when cursor is placed over 'Show " & _
        "Desktop' button (not clicked!) present in bottom right corner.")
        Me.disableaeropeek.UseVisualStyleBackColor = True
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.addmoveto)
        Me.GroupBox20.Controls.Add(Me.addcopyto)
        Me.GroupBox20.Controls.Add(Me.addopencommand)
        Me.GroupBox20.Controls.Add(Me.addtakeownership)
        Me.GroupBox20.Location = New System.Drawing.Point(8, 302)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(646, 80)
        Me.GroupBox20.TabIndex = 16
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Context Menu Tweaks"
        '
        'addmoveto
        '
        Me.addmoveto.AutoSize = True
        Me.addmoveto.Location = New System.Drawing.Point(367, 51)
        Me.addmoveto.Margin = New System.Windows.Forms.Padding(2)
        Me.addmoveto.Name = "addmoveto"
        Me.addmoveto.Size = New System.Drawing.Size(243, 19)
        Me.addmoveto.TabIndex = 0
        Me.addmoveto.Text = "Add ""Move To..."" Option To Every Object"
        Me.ToolTip12.SetToolTip(Me.addmoveto, "This tweak does the same as its name.")
        Me.addmoveto.UseVisualStyleBackColor = True
        '
        'addcopyto
        '
        Me.addcopyto.AutoSize = True
        Me.addcopyto.Location = New System.Drawing.Point(9, 51)
        Me.addcopyto.Margin = New System.Windows.Forms.Padding(2)
        Me.addcopyto.Name = "addcopyto"
        Me.addcopyto.Size = New System.Drawing.Size(241, 19)
        Me.addcopyto.TabIndex = 0
        Me.addcopyto.Text = "Add ""Copy To..."" Option To Every Object"
        Me.ToolTip12.SetToolTip(Me.addcopyto, "This tweak does the same as its name.")
        Me.addcopyto.UseVisualStyleBackColor = True
        '
        'addopencommand
        '
        Me.addopencommand.AutoSize = True
        Me.addopencommand.Location = New System.Drawing.Point(367, 25)
        Me.addopencommand.Margin = New System.Windows.Forms.Padding(2)
        Me.addopencommand.Name = "addopencommand"
        Me.addopencommand.Size = New System.Drawing.Size(268, 19)
        Me.addopencommand.TabIndex = 0
        Me.addopencommand.Text = "Add ""Open Command Window Here"" Option "
        Me.ToolTip12.SetToolTip(Me.addopencommand, "This tweak does the same as its name.")
        Me.addopencommand.UseVisualStyleBackColor = True
        '
        'addtakeownership
        '
        Me.addtakeownership.AutoSize = True
        Me.addtakeownership.Location = New System.Drawing.Point(9, 25)
        Me.addtakeownership.Margin = New System.Windows.Forms.Padding(2)
        Me.addtakeownership.Name = "addtakeownership"
        Me.addtakeownership.Size = New System.Drawing.Size(295, 19)
        Me.addtakeownership.TabIndex = 0
        Me.addtakeownership.Text = "Add ""Take Ownership"" Option To Files And Folders"
        Me.ToolTip12.SetToolTip(Me.addtakeownership, "This tweak does the same as its name.")
        Me.addtakeownership.UseVisualStyleBackColor = True
        '
        'ComboBox3
        '
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"Before Labels", "After Labels", "Don't Show"})
        Me.ComboBox3.Location = New System.Drawing.Point(150, 264)
        Me.ComboBox3.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(179, 23)
        Me.ComboBox3.TabIndex = 15
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(17, 269)
        Me.Label20.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(112, 15)
        Me.Label20.TabIndex = 14
        Me.Label20.Text = "Tweak Drive Letters:"
        '
        'changewindowpaddingsize
        '
        Me.changewindowpaddingsize.Items.Add("50")
        Me.changewindowpaddingsize.Items.Add("49")
        Me.changewindowpaddingsize.Items.Add("48")
        Me.changewindowpaddingsize.Items.Add("47")
        Me.changewindowpaddingsize.Items.Add("46")
        Me.changewindowpaddingsize.Items.Add("45")
        Me.changewindowpaddingsize.Items.Add("44")
        Me.changewindowpaddingsize.Items.Add("43")
        Me.changewindowpaddingsize.Items.Add("42")
        Me.changewindowpaddingsize.Items.Add("41")
        Me.changewindowpaddingsize.Items.Add("40")
        Me.changewindowpaddingsize.Items.Add("39")
        Me.changewindowpaddingsize.Items.Add("38")
        Me.changewindowpaddingsize.Items.Add("37")
        Me.changewindowpaddingsize.Items.Add("36")
        Me.changewindowpaddingsize.Items.Add("35")
        Me.changewindowpaddingsize.Items.Add("34")
        Me.changewindowpaddingsize.Items.Add("33")
        Me.changewindowpaddingsize.Items.Add("32")
        Me.changewindowpaddingsize.Items.Add("31")
        Me.changewindowpaddingsize.Items.Add("30")
        Me.changewindowpaddingsize.Items.Add("29")
        Me.changewindowpaddingsize.Items.Add("28")
        Me.changewindowpaddingsize.Items.Add("27")
        Me.changewindowpaddingsize.Items.Add("26")
        Me.changewindowpaddingsize.Items.Add("25")
        Me.changewindowpaddingsize.Items.Add("24")
        Me.changewindowpaddingsize.Items.Add("23")
        Me.changewindowpaddingsize.Items.Add("22")
        Me.changewindowpaddingsize.Items.Add("21")
        Me.changewindowpaddingsize.Items.Add("20")
        Me.changewindowpaddingsize.Items.Add("19")
        Me.changewindowpaddingsize.Items.Add("18")
        Me.changewindowpaddingsize.Items.Add("17")
        Me.changewindowpaddingsize.Items.Add("16")
        Me.changewindowpaddingsize.Items.Add("15")
        Me.changewindowpaddingsize.Items.Add("14")
        Me.changewindowpaddingsize.Items.Add("13")
        Me.changewindowpaddingsize.Items.Add("12")
        Me.changewindowpaddingsize.Items.Add("11")
        Me.changewindowpaddingsize.Items.Add("10")
        Me.changewindowpaddingsize.Items.Add("9")
        Me.changewindowpaddingsize.Items.Add("8")
        Me.changewindowpaddingsize.Items.Add("7")
        Me.changewindowpaddingsize.Items.Add("6")
        Me.changewindowpaddingsize.Items.Add("5")
        Me.changewindowpaddingsize.Items.Add("4")
        Me.changewindowpaddingsize.Items.Add("3")
        Me.changewindowpaddingsize.Items.Add("2")
        Me.changewindowpaddingsize.Items.Add("1")
        Me.changewindowpaddingsize.Location = New System.Drawing.Point(608, 264)
        Me.changewindowpaddingsize.Name = "changewindowpaddingsize"
        Me.changewindowpaddingsize.Size = New System.Drawing.Size(46, 23)
        Me.changewindowpaddingsize.TabIndex = 8
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(401, 269)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(168, 15)
        Me.Label40.TabIndex = 7
        Me.Label40.Text = "Change Window Padding Size:"
        Me.ToolTip12.SetToolTip(Me.Label40, "This feature, in short, used to increase the border width of all applications u" & _
        "sed by Windows.")
        '
        'enablecheckbox
        '
        Me.enablecheckbox.AutoSize = True
        Me.enablecheckbox.Location = New System.Drawing.Point(404, 167)
        Me.enablecheckbox.Margin = New System.Windows.Forms.Padding(2)
        Me.enablecheckbox.Name = "enablecheckbox"
        Me.enablecheckbox.Size = New System.Drawing.Size(213, 19)
        Me.enablecheckbox.TabIndex = 6
        Me.enablecheckbox.Text = "Enable Check Boxes To Select Items"
        Me.ToolTip12.SetToolTip(Me.enablecheckbox, "This option enables check boxes for all files and folders in File Explorer so tha" & _
        "t they can be selected easily.")
        Me.enablecheckbox.UseVisualStyleBackColor = True
        '
        'restorelastopened
        '
        Me.restorelastopened.AutoSize = True
        Me.restorelastopened.Location = New System.Drawing.Point(16, 167)
        Me.restorelastopened.Margin = New System.Windows.Forms.Padding(2)
        Me.restorelastopened.Name = "restorelastopened"
        Me.restorelastopened.Size = New System.Drawing.Size(231, 19)
        Me.restorelastopened.TabIndex = 6
        Me.restorelastopened.Text = "Restore Last Opened Folders At Startup"
        Me.ToolTip12.SetToolTip(Me.restorelastopened, "This option controls whether Windows will attempt to re-open any folders that wer" & _
        "e already open when the system was last shutdown.")
        Me.restorelastopened.UseVisualStyleBackColor = True
        '
        'lastactivewindow
        '
        Me.lastactivewindow.AutoSize = True
        Me.lastactivewindow.Location = New System.Drawing.Point(16, 141)
        Me.lastactivewindow.Margin = New System.Windows.Forms.Padding(2)
        Me.lastactivewindow.Name = "lastactivewindow"
        Me.lastactivewindow.Size = New System.Drawing.Size(300, 19)
        Me.lastactivewindow.TabIndex = 6
        Me.lastactivewindow.Text = "Make Taskbar Button Switch To Last Active Window"
        Me.ToolTip12.SetToolTip(Me.lastactivewindow, "After applying this, when you click an application opened in Taskbar, last opened" & _
        " application will come forward.")
        Me.lastactivewindow.UseVisualStyleBackColor = True
        '
        'showstatusbar
        '
        Me.showstatusbar.AutoSize = True
        Me.showstatusbar.Location = New System.Drawing.Point(404, 115)
        Me.showstatusbar.Margin = New System.Windows.Forms.Padding(2)
        Me.showstatusbar.Name = "showstatusbar"
        Me.showstatusbar.Size = New System.Drawing.Size(189, 19)
        Me.showstatusbar.TabIndex = 6
        Me.showstatusbar.Text = "Show Status Bar In File Explorer"
        Me.ToolTip12.SetToolTip(Me.showstatusbar, "Status Bar shows information about currently selected file(s)")
        Me.showstatusbar.UseVisualStyleBackColor = True
        '
        'disableaerosnap
        '
        Me.disableaerosnap.AutoSize = True
        Me.disableaerosnap.Location = New System.Drawing.Point(404, 89)
        Me.disableaerosnap.Margin = New System.Windows.Forms.Padding(2)
        Me.disableaerosnap.Name = "disableaerosnap"
        Me.disableaerosnap.Size = New System.Drawing.Size(160, 19)
        Me.disableaerosnap.TabIndex = 6
        Me.disableaerosnap.Text = "Disable AeroSnap Feature"
        Me.ToolTip12.SetToolTip(Me.disableaerosnap, "Aero Snap is a feature of Windows 7 and later which allows you to fill the windo" & _
        "w by dragging to the top left or top right corner")
        Me.disableaerosnap.UseVisualStyleBackColor = True
        '
        'disableaeroshake
        '
        Me.disableaeroshake.AutoSize = True
        Me.disableaeroshake.Location = New System.Drawing.Point(404, 11)
        Me.disableaeroshake.Margin = New System.Windows.Forms.Padding(2)
        Me.disableaeroshake.Name = "disableaeroshake"
        Me.disableaeroshake.Size = New System.Drawing.Size(164, 19)
        Me.disableaeroshake.TabIndex = 6
        Me.disableaeroshake.Text = "Disable Aeroshake Feature"
        Me.ToolTip12.SetToolTip(Me.disableaeroshake, "AeroShake is a way to minimize all open windows on your desktop except the one th" & _
        "at's ""shaken."" Just move a window up and down from title bar and all other windo" & _
        "ws should be minimised")
        Me.disableaeroshake.UseVisualStyleBackColor = True
        '
        'launchfoldersina
        '
        Me.launchfoldersina.AutoSize = True
        Me.launchfoldersina.Location = New System.Drawing.Point(404, 141)
        Me.launchfoldersina.Margin = New System.Windows.Forms.Padding(2)
        Me.launchfoldersina.Name = "launchfoldersina"
        Me.launchfoldersina.Size = New System.Drawing.Size(221, 19)
        Me.launchfoldersina.TabIndex = 6
        Me.launchfoldersina.Text = "Launch Folders In A Separate Process"
        Me.ToolTip12.SetToolTip(Me.launchfoldersina, "It will prevent system freeze by making separate instances of Windows Explorer. " & _
        "However, it consumes some MBs of memory.")
        Me.launchfoldersina.UseVisualStyleBackColor = True
        '
        'hidepreviewpane
        '
        Me.hidepreviewpane.AutoSize = True
        Me.hidepreviewpane.Location = New System.Drawing.Point(404, 37)
        Me.hidepreviewpane.Margin = New System.Windows.Forms.Padding(2)
        Me.hidepreviewpane.Name = "hidepreviewpane"
        Me.hidepreviewpane.Size = New System.Drawing.Size(124, 19)
        Me.hidepreviewpane.TabIndex = 6
        Me.hidepreviewpane.Text = "Hide Preview Pane"
        Me.ToolTip12.SetToolTip(Me.hidepreviewpane, "It hides the preview pane of File Explorer.")
        Me.hidepreviewpane.UseVisualStyleBackColor = True
        '
        'disablefullrowsel
        '
        Me.disablefullrowsel.AutoSize = True
        Me.disablefullrowsel.Location = New System.Drawing.Point(404, 63)
        Me.disablefullrowsel.Margin = New System.Windows.Forms.Padding(2)
        Me.disablefullrowsel.Name = "disablefullrowsel"
        Me.disablefullrowsel.Size = New System.Drawing.Size(178, 19)
        Me.disablefullrowsel.TabIndex = 6
        Me.disablefullrowsel.Text = "Disable Full Row Select Items"
        Me.ToolTip12.SetToolTip(Me.disablefullrowsel, "Normally, when you select a file in File Explorer, the complete row gets selected" & _
        " when in details view. After using this, complete row willn't be selected.")
        Me.disablefullrowsel.UseVisualStyleBackColor = True
        '
        'disableinfotipfor
        '
        Me.disableinfotipfor.AutoSize = True
        Me.disableinfotipfor.Location = New System.Drawing.Point(16, 115)
        Me.disableinfotipfor.Margin = New System.Windows.Forms.Padding(2)
        Me.disableinfotipfor.Name = "disableinfotipfor"
        Me.disableinfotipfor.Size = New System.Drawing.Size(181, 19)
        Me.disableinfotipfor.TabIndex = 6
        Me.disableinfotipfor.Text = "Disable Info Tip For Shortcuts"
        Me.ToolTip12.SetToolTip(Me.disableinfotipfor, "It will disable the location tip (when you hover) for shortcuts.")
        Me.disableinfotipfor.UseVisualStyleBackColor = True
        '
        'dontshowlowdisk
        '
        Me.dontshowlowdisk.AutoSize = True
        Me.dontshowlowdisk.Location = New System.Drawing.Point(16, 89)
        Me.dontshowlowdisk.Margin = New System.Windows.Forms.Padding(2)
        Me.dontshowlowdisk.Name = "dontshowlowdisk"
        Me.dontshowlowdisk.Size = New System.Drawing.Size(224, 19)
        Me.dontshowlowdisk.TabIndex = 6
        Me.dontshowlowdisk.Text = "Don't Show Low Disk Space Warnings"
        Me.ToolTip12.SetToolTip(Me.dontshowlowdisk, "When free space is low in a drive, Windows shows notification for it. This option" & _
        " will simply disable this notification.")
        Me.dontshowlowdisk.UseVisualStyleBackColor = True
        '
        'enableautocolorization
        '
        Me.enableautocolorization.AutoSize = True
        Me.enableautocolorization.Location = New System.Drawing.Point(16, 37)
        Me.enableautocolorization.Margin = New System.Windows.Forms.Padding(2)
        Me.enableautocolorization.Name = "enableautocolorization"
        Me.enableautocolorization.Size = New System.Drawing.Size(159, 19)
        Me.enableautocolorization.TabIndex = 0
        Me.enableautocolorization.Text = "Enable Auto-Colorization"
        Me.ToolTip12.SetToolTip(Me.enableautocolorization, "It's a feature of Windows 8 to automatically colourize Window Color the same as " & _
        "that of matching color of Wallpaper.")
        Me.enableautocolorization.UseVisualStyleBackColor = True
        '
        'showwindowsversion
        '
        Me.showwindowsversion.AutoSize = True
        Me.showwindowsversion.Location = New System.Drawing.Point(16, 11)
        Me.showwindowsversion.Margin = New System.Windows.Forms.Padding(2)
        Me.showwindowsversion.Name = "showwindowsversion"
        Me.showwindowsversion.Size = New System.Drawing.Size(214, 19)
        Me.showwindowsversion.TabIndex = 0
        Me.showwindowsversion.Text = "Show Windows Version On Desktop"
        Me.ToolTip12.SetToolTip(Me.showwindowsversion, "After using this option, Windows Version including build number will become visib" & _
        "le on the bottom right of the desktop.")
        Me.showwindowsversion.UseVisualStyleBackColor = True
        '
        'AdditionalTweaks
        '
        Me.AdditionalTweaks.Controls.Add(Me.useautoplayforall)
        Me.AdditionalTweaks.Controls.Add(Me.scrollbarwidth)
        Me.AdditionalTweaks.Controls.Add(Me.GroupBox19)
        Me.AdditionalTweaks.Controls.Add(Me.cursorblinkingtime)
        Me.AdditionalTweaks.Controls.Add(Me.blinkingcursorwidth)
        Me.AdditionalTweaks.Controls.Add(Me.Label44)
        Me.AdditionalTweaks.Controls.Add(Me.Label23)
        Me.AdditionalTweaks.Controls.Add(Me.Label22)
        Me.AdditionalTweaks.Controls.Add(Me.GroupBox13)
        Me.AdditionalTweaks.Controls.Add(Me.dpiscale)
        Me.AdditionalTweaks.Controls.Add(Me.DomainUpDown2)
        Me.AdditionalTweaks.Controls.Add(Me.turnoffautomatictermination)
        Me.AdditionalTweaks.Controls.Add(Me.usesmalltaskbaricons)
        Me.AdditionalTweaks.Controls.Add(Me.showballoons)
        Me.AdditionalTweaks.Controls.Add(Me.Label39)
        Me.AdditionalTweaks.Controls.Add(Me.Label18)
        Me.AdditionalTweaks.Controls.Add(Me.hideinactiveicons)
        Me.AdditionalTweaks.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.AdditionalTweaks.Location = New System.Drawing.Point(4, 24)
        Me.AdditionalTweaks.Margin = New System.Windows.Forms.Padding(2)
        Me.AdditionalTweaks.Name = "AdditionalTweaks"
        Me.AdditionalTweaks.Size = New System.Drawing.Size(669, 487)
        Me.AdditionalTweaks.TabIndex = 12
        Me.AdditionalTweaks.Text = "Additional Tweaks"
        Me.AdditionalTweaks.UseVisualStyleBackColor = True
        '
        'useautoplayforall
        '
        Me.useautoplayforall.AutoSize = True
        Me.useautoplayforall.Location = New System.Drawing.Point(11, 12)
        Me.useautoplayforall.Margin = New System.Windows.Forms.Padding(2)
        Me.useautoplayforall.Name = "useautoplayforall"
        Me.useautoplayforall.Size = New System.Drawing.Size(237, 19)
        Me.useautoplayforall.TabIndex = 22
        Me.useautoplayforall.Text = "Use Autoplay For All Media And Devices"
        Me.ToolTip12.SetToolTip(Me.useautoplayforall, "By using this option, Autoplay can be enabled for each type of media and devices." & _
        "")
        Me.useautoplayforall.UseVisualStyleBackColor = True
        '
        'scrollbarwidth
        '
        Me.scrollbarwidth.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.scrollbarwidth.Location = New System.Drawing.Point(133, 158)
        Me.scrollbarwidth.Maximum = 1000
        Me.scrollbarwidth.Minimum = 100
        Me.scrollbarwidth.Name = "scrollbarwidth"
        Me.scrollbarwidth.Size = New System.Drawing.Size(498, 45)
        Me.scrollbarwidth.TabIndex = 21
        Me.scrollbarwidth.TickStyle = System.Windows.Forms.TickStyle.None
        Me.scrollbarwidth.Value = 100
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.integratetodesktop)
        Me.GroupBox19.Controls.Add(Me.runonstartup)
        Me.GroupBox19.Controls.Add(Me.autorestart)
        Me.GroupBox19.Location = New System.Drawing.Point(10, 368)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(648, 100)
        Me.GroupBox19.TabIndex = 20
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Ultimate Windows Tweaker Options"
        '
        'integratetodesktop
        '
        Me.integratetodesktop.AutoSize = True
        Me.integratetodesktop.Location = New System.Drawing.Point(9, 74)
        Me.integratetodesktop.Name = "integratetodesktop"
        Me.integratetodesktop.Size = New System.Drawing.Size(225, 19)
        Me.integratetodesktop.TabIndex = 5
        Me.integratetodesktop.Text = "Integrate With Desktop Context Menu"
        Me.integratetodesktop.UseVisualStyleBackColor = True
        '
        'runonstartup
        '
        Me.runonstartup.AutoSize = True
        Me.runonstartup.Location = New System.Drawing.Point(9, 49)
        Me.runonstartup.Name = "runonstartup"
        Me.runonstartup.Size = New System.Drawing.Size(245, 19)
        Me.runonstartup.TabIndex = 0
        Me.runonstartup.Text = "Automatically Start When Windows Starts"
        Me.runonstartup.UseVisualStyleBackColor = True
        '
        'autorestart
        '
        Me.autorestart.AutoSize = True
        Me.autorestart.Location = New System.Drawing.Point(9, 24)
        Me.autorestart.Name = "autorestart"
        Me.autorestart.Size = New System.Drawing.Size(406, 19)
        Me.autorestart.TabIndex = 0
        Me.autorestart.Text = "Automatically Restart Windows Explorer When ""Apply"" Button Is Clicked"
        Me.autorestart.UseVisualStyleBackColor = True
        '
        'cursorblinkingtime
        '
        Me.cursorblinkingtime.Location = New System.Drawing.Point(573, 97)
        Me.cursorblinkingtime.Margin = New System.Windows.Forms.Padding(2)
        Me.cursorblinkingtime.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.cursorblinkingtime.Name = "cursorblinkingtime"
        Me.cursorblinkingtime.Size = New System.Drawing.Size(47, 23)
        Me.cursorblinkingtime.TabIndex = 18
        '
        'blinkingcursorwidth
        '
        Me.blinkingcursorwidth.Location = New System.Drawing.Point(573, 69)
        Me.blinkingcursorwidth.Margin = New System.Windows.Forms.Padding(2)
        Me.blinkingcursorwidth.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.blinkingcursorwidth.Name = "blinkingcursorwidth"
        Me.blinkingcursorwidth.Size = New System.Drawing.Size(47, 23)
        Me.blinkingcursorwidth.TabIndex = 19
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(21, 162)
        Me.Label44.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(94, 15)
        Me.Label44.TabIndex = 16
        Me.Label44.Text = "Scroll Bar Width:"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(373, 100)
        Me.Label23.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(121, 15)
        Me.Label23.TabIndex = 16
        Me.Label23.Text = "Cursor Blinking Time:"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(373, 71)
        Me.Label22.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(126, 15)
        Me.Label22.TabIndex = 17
        Me.Label22.Text = "Blinking Cursor Width:"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Preventnetworkautodiscovery)
        Me.GroupBox13.Controls.Add(Me.hideentire)
        Me.GroupBox13.Controls.Add(Me.disabledefaultadminand)
        Me.GroupBox13.Controls.Add(Me.setglobalnetworkoff)
        Me.GroupBox13.Controls.Add(Me.enablentlm2)
        Me.GroupBox13.Controls.Add(Me.DisablerecentsharesinNetworkPlaces)
        Me.GroupBox13.Controls.Add(Me.HidecomputerfromtheBrowserlist)
        Me.GroupBox13.Controls.Add(Me.Restrictaccessoveranonymousconnections)
        Me.GroupBox13.Controls.Add(Me.EnabletheNetworkAdapterOnboardProcessor)
        Me.GroupBox13.Location = New System.Drawing.Point(11, 203)
        Me.GroupBox13.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox13.Size = New System.Drawing.Size(648, 151)
        Me.GroupBox13.TabIndex = 15
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Network Tweaks"
        '
        'Preventnetworkautodiscovery
        '
        Me.Preventnetworkautodiscovery.AutoSize = True
        Me.Preventnetworkautodiscovery.Location = New System.Drawing.Point(392, 23)
        Me.Preventnetworkautodiscovery.Margin = New System.Windows.Forms.Padding(2)
        Me.Preventnetworkautodiscovery.Name = "Preventnetworkautodiscovery"
        Me.Preventnetworkautodiscovery.Size = New System.Drawing.Size(199, 19)
        Me.Preventnetworkautodiscovery.TabIndex = 5
        Me.Preventnetworkautodiscovery.Text = "Prevent Network Auto-Discovery"
        Me.ToolTip12.SetToolTip(Me.Preventnetworkautodiscovery, resources.GetString("Preventnetworkautodiscovery.ToolTip"))
        Me.Preventnetworkautodiscovery.UseVisualStyleBackColor = True
        '
        'hideentire
        '
        Me.hideentire.AutoSize = True
        Me.hideentire.Location = New System.Drawing.Point(9, 120)
        Me.hideentire.Margin = New System.Windows.Forms.Padding(2)
        Me.hideentire.Name = "hideentire"
        Me.hideentire.Size = New System.Drawing.Size(299, 19)
        Me.hideentire.TabIndex = 5
        Me.hideentire.Text = "Hide Entire Network From Network Neighbourhood"
        Me.hideentire.UseVisualStyleBackColor = True
        '
        'disabledefaultadminand
        '
        Me.disabledefaultadminand.AutoSize = True
        Me.disabledefaultadminand.Location = New System.Drawing.Point(9, 96)
        Me.disabledefaultadminand.Margin = New System.Windows.Forms.Padding(2)
        Me.disabledefaultadminand.Name = "disabledefaultadminand"
        Me.disabledefaultadminand.Size = New System.Drawing.Size(291, 19)
        Me.disabledefaultadminand.TabIndex = 5
        Me.disabledefaultadminand.Text = "Disable Default Admin And Disk Drive Share Server"
        Me.ToolTip12.SetToolTip(Me.disabledefaultadminand, "It simply disables fileshares that are active on most versions of Windows.")
        Me.disabledefaultadminand.UseVisualStyleBackColor = True
        '
        'setglobalnetworkoff
        '
        Me.setglobalnetworkoff.AutoSize = True
        Me.setglobalnetworkoff.Location = New System.Drawing.Point(392, 98)
        Me.setglobalnetworkoff.Margin = New System.Windows.Forms.Padding(2)
        Me.setglobalnetworkoff.Name = "setglobalnetworkoff"
        Me.setglobalnetworkoff.Size = New System.Drawing.Size(212, 19)
        Me.setglobalnetworkoff.TabIndex = 5
        Me.setglobalnetworkoff.Text = "Set Global Network/Internet Offline"
        Me.ToolTip12.SetToolTip(Me.setglobalnetworkoff, "This option will make Internet Explorer run in offline mode.")
        Me.setglobalnetworkoff.UseVisualStyleBackColor = True
        '
        'enablentlm2
        '
        Me.enablentlm2.AutoSize = True
        Me.enablentlm2.Location = New System.Drawing.Point(392, 73)
        Me.enablentlm2.Margin = New System.Windows.Forms.Padding(2)
        Me.enablentlm2.Name = "enablentlm2"
        Me.enablentlm2.Size = New System.Drawing.Size(151, 19)
        Me.enablentlm2.TabIndex = 5
        Me.enablentlm2.Text = "Enable NTLM 2 Support"
        Me.ToolTip12.SetToolTip(Me.enablentlm2, "NT LAN Manager 2 (NTLM 2) enhances NTLM security by hardening the protocol agains" & _
        "t many spoofing attacks, and adding the ability for a server to authenticate to " & _
        "the client.")
        Me.enablentlm2.UseVisualStyleBackColor = True
        '
        'DisablerecentsharesinNetworkPlaces
        '
        Me.DisablerecentsharesinNetworkPlaces.AutoSize = True
        Me.DisablerecentsharesinNetworkPlaces.Location = New System.Drawing.Point(9, 72)
        Me.DisablerecentsharesinNetworkPlaces.Margin = New System.Windows.Forms.Padding(2)
        Me.DisablerecentsharesinNetworkPlaces.Name = "DisablerecentsharesinNetworkPlaces"
        Me.DisablerecentsharesinNetworkPlaces.Size = New System.Drawing.Size(237, 19)
        Me.DisablerecentsharesinNetworkPlaces.TabIndex = 5
        Me.DisablerecentsharesinNetworkPlaces.Text = "Disable Recent Shares In Network Places"
        Me.ToolTip12.SetToolTip(Me.DisablerecentsharesinNetworkPlaces, "This restriction stops remote shared folders from being added to Network Places.")
        Me.DisablerecentsharesinNetworkPlaces.UseVisualStyleBackColor = True
        '
        'HidecomputerfromtheBrowserlist
        '
        Me.HidecomputerfromtheBrowserlist.AutoSize = True
        Me.HidecomputerfromtheBrowserlist.Location = New System.Drawing.Point(392, 48)
        Me.HidecomputerfromtheBrowserlist.Margin = New System.Windows.Forms.Padding(2)
        Me.HidecomputerfromtheBrowserlist.Name = "HidecomputerfromtheBrowserlist"
        Me.HidecomputerfromtheBrowserlist.Size = New System.Drawing.Size(228, 19)
        Me.HidecomputerfromtheBrowserlist.TabIndex = 5
        Me.HidecomputerfromtheBrowserlist.Text = "Hide Computer From The Browser List"
        Me.ToolTip12.SetToolTip(Me.HidecomputerfromtheBrowserlist, "If you have a secure server or workstation you wish to hide from the general bro" & _
        "wser list, then enable this setting. ")
        Me.HidecomputerfromtheBrowserlist.UseVisualStyleBackColor = True
        '
        'Restrictaccessoveranonymousconnections
        '
        Me.Restrictaccessoveranonymousconnections.AutoSize = True
        Me.Restrictaccessoveranonymousconnections.Location = New System.Drawing.Point(9, 48)
        Me.Restrictaccessoveranonymousconnections.Margin = New System.Windows.Forms.Padding(2)
        Me.Restrictaccessoveranonymousconnections.Name = "Restrictaccessoveranonymousconnections"
        Me.Restrictaccessoveranonymousconnections.Size = New System.Drawing.Size(270, 19)
        Me.Restrictaccessoveranonymousconnections.TabIndex = 5
        Me.Restrictaccessoveranonymousconnections.Text = "Restrict Access Over Anonymous Connections"
        Me.ToolTip12.SetToolTip(Me.Restrictaccessoveranonymousconnections, "Windows 8 has a feature where anonymous users can list domain user names and enu" & _
        "merate share names. Users who want to enhance security may optionally restrict t" & _
        "his functionality. ")
        Me.Restrictaccessoveranonymousconnections.UseVisualStyleBackColor = True
        '
        'EnabletheNetworkAdapterOnboardProcessor
        '
        Me.EnabletheNetworkAdapterOnboardProcessor.AutoSize = True
        Me.EnabletheNetworkAdapterOnboardProcessor.Location = New System.Drawing.Point(9, 24)
        Me.EnabletheNetworkAdapterOnboardProcessor.Margin = New System.Windows.Forms.Padding(2)
        Me.EnabletheNetworkAdapterOnboardProcessor.Name = "EnabletheNetworkAdapterOnboardProcessor"
        Me.EnabletheNetworkAdapterOnboardProcessor.Size = New System.Drawing.Size(281, 19)
        Me.EnabletheNetworkAdapterOnboardProcessor.TabIndex = 5
        Me.EnabletheNetworkAdapterOnboardProcessor.Text = "Enable The Network Adapter Onboard Processor"
        Me.ToolTip12.SetToolTip(Me.EnabletheNetworkAdapterOnboardProcessor, "If your network adapter has an integrated processor, it can help process some ne" & _
        "tworking functions. This can help free up your main CPU for other tasks and incr" & _
        "ease performance. ")
        Me.EnabletheNetworkAdapterOnboardProcessor.UseVisualStyleBackColor = True
        '
        'dpiscale
        '
        Me.dpiscale.Items.Add("200")
        Me.dpiscale.Items.Add("199")
        Me.dpiscale.Items.Add("198")
        Me.dpiscale.Items.Add("197")
        Me.dpiscale.Items.Add("196")
        Me.dpiscale.Items.Add("195")
        Me.dpiscale.Items.Add("194")
        Me.dpiscale.Items.Add("193")
        Me.dpiscale.Items.Add("192")
        Me.dpiscale.Items.Add("191")
        Me.dpiscale.Items.Add("190")
        Me.dpiscale.Items.Add("189")
        Me.dpiscale.Items.Add("188")
        Me.dpiscale.Items.Add("187")
        Me.dpiscale.Items.Add("186")
        Me.dpiscale.Items.Add("185")
        Me.dpiscale.Items.Add("184")
        Me.dpiscale.Items.Add("183")
        Me.dpiscale.Items.Add("182")
        Me.dpiscale.Items.Add("181")
        Me.dpiscale.Items.Add("180")
        Me.dpiscale.Items.Add("179")
        Me.dpiscale.Items.Add("178")
        Me.dpiscale.Items.Add("177")
        Me.dpiscale.Items.Add("176")
        Me.dpiscale.Items.Add("175")
        Me.dpiscale.Items.Add("174")
        Me.dpiscale.Items.Add("173")
        Me.dpiscale.Items.Add("172")
        Me.dpiscale.Items.Add("171")
        Me.dpiscale.Items.Add("170")
        Me.dpiscale.Items.Add("169")
        Me.dpiscale.Items.Add("168")
        Me.dpiscale.Items.Add("167")
        Me.dpiscale.Items.Add("166")
        Me.dpiscale.Items.Add("165")
        Me.dpiscale.Items.Add("164")
        Me.dpiscale.Items.Add("163")
        Me.dpiscale.Items.Add("162")
        Me.dpiscale.Items.Add("161")
        Me.dpiscale.Items.Add("160")
        Me.dpiscale.Items.Add("159")
        Me.dpiscale.Items.Add("158")
        Me.dpiscale.Items.Add("157")
        Me.dpiscale.Items.Add("156")
        Me.dpiscale.Items.Add("155")
        Me.dpiscale.Items.Add("154")
        Me.dpiscale.Items.Add("153")
        Me.dpiscale.Items.Add("152")
        Me.dpiscale.Items.Add("151")
        Me.dpiscale.Items.Add("150")
        Me.dpiscale.Items.Add("149")
        Me.dpiscale.Items.Add("148")
        Me.dpiscale.Items.Add("147")
        Me.dpiscale.Items.Add("146")
        Me.dpiscale.Items.Add("145")
        Me.dpiscale.Items.Add("144")
        Me.dpiscale.Items.Add("143")
        Me.dpiscale.Items.Add("142")
        Me.dpiscale.Items.Add("141")
        Me.dpiscale.Items.Add("140")
        Me.dpiscale.Items.Add("139")
        Me.dpiscale.Items.Add("138")
        Me.dpiscale.Items.Add("137")
        Me.dpiscale.Items.Add("136")
        Me.dpiscale.Items.Add("135")
        Me.dpiscale.Items.Add("134")
        Me.dpiscale.Items.Add("133")
        Me.dpiscale.Items.Add("132")
        Me.dpiscale.Items.Add("131")
        Me.dpiscale.Items.Add("130")
        Me.dpiscale.Items.Add("129")
        Me.dpiscale.Items.Add("128")
        Me.dpiscale.Items.Add("127")
        Me.dpiscale.Items.Add("126")
        Me.dpiscale.Items.Add("125")
        Me.dpiscale.Items.Add("124")
        Me.dpiscale.Items.Add("123")
        Me.dpiscale.Items.Add("122")
        Me.dpiscale.Items.Add("121")
        Me.dpiscale.Items.Add("120")
        Me.dpiscale.Items.Add("119")
        Me.dpiscale.Items.Add("118")
        Me.dpiscale.Items.Add("117")
        Me.dpiscale.Items.Add("116")
        Me.dpiscale.Items.Add("115")
        Me.dpiscale.Items.Add("114")
        Me.dpiscale.Items.Add("113")
        Me.dpiscale.Items.Add("112")
        Me.dpiscale.Items.Add("111")
        Me.dpiscale.Items.Add("110")
        Me.dpiscale.Items.Add("109")
        Me.dpiscale.Items.Add("108")
        Me.dpiscale.Items.Add("107")
        Me.dpiscale.Items.Add("106")
        Me.dpiscale.Items.Add("105")
        Me.dpiscale.Items.Add("104")
        Me.dpiscale.Items.Add("103")
        Me.dpiscale.Items.Add("102")
        Me.dpiscale.Items.Add("101")
        Me.dpiscale.Items.Add("100")
        Me.dpiscale.Items.Add("99")
        Me.dpiscale.Items.Add("98")
        Me.dpiscale.Items.Add("97")
        Me.dpiscale.Items.Add("96")
        Me.dpiscale.Location = New System.Drawing.Point(573, 12)
        Me.dpiscale.Margin = New System.Windows.Forms.Padding(2)
        Me.dpiscale.Name = "dpiscale"
        Me.dpiscale.Size = New System.Drawing.Size(47, 23)
        Me.dpiscale.TabIndex = 12
        '
        'DomainUpDown2
        '
        Me.DomainUpDown2.Items.Add("30")
        Me.DomainUpDown2.Items.Add("29")
        Me.DomainUpDown2.Items.Add("28")
        Me.DomainUpDown2.Items.Add("27")
        Me.DomainUpDown2.Items.Add("26")
        Me.DomainUpDown2.Items.Add("25")
        Me.DomainUpDown2.Items.Add("24")
        Me.DomainUpDown2.Items.Add("23")
        Me.DomainUpDown2.Items.Add("22")
        Me.DomainUpDown2.Items.Add("21")
        Me.DomainUpDown2.Items.Add("20")
        Me.DomainUpDown2.Items.Add("19")
        Me.DomainUpDown2.Items.Add("18")
        Me.DomainUpDown2.Items.Add("17")
        Me.DomainUpDown2.Items.Add("16")
        Me.DomainUpDown2.Items.Add("15")
        Me.DomainUpDown2.Items.Add("14")
        Me.DomainUpDown2.Items.Add("13")
        Me.DomainUpDown2.Items.Add("12")
        Me.DomainUpDown2.Items.Add("11")
        Me.DomainUpDown2.Items.Add("10")
        Me.DomainUpDown2.Items.Add("9")
        Me.DomainUpDown2.Items.Add("8")
        Me.DomainUpDown2.Items.Add("7")
        Me.DomainUpDown2.Items.Add("6")
        Me.DomainUpDown2.Items.Add("5")
        Me.DomainUpDown2.Items.Add("4")
        Me.DomainUpDown2.Items.Add("3")
        Me.DomainUpDown2.Items.Add("2")
        Me.DomainUpDown2.Items.Add("1")
        Me.DomainUpDown2.Location = New System.Drawing.Point(573, 41)
        Me.DomainUpDown2.Margin = New System.Windows.Forms.Padding(2)
        Me.DomainUpDown2.Name = "DomainUpDown2"
        Me.DomainUpDown2.Size = New System.Drawing.Size(47, 23)
        Me.DomainUpDown2.TabIndex = 12
        '
        'turnoffautomatictermination
        '
        Me.turnoffautomatictermination.AutoSize = True
        Me.turnoffautomatictermination.Location = New System.Drawing.Point(11, 120)
        Me.turnoffautomatictermination.Margin = New System.Windows.Forms.Padding(2)
        Me.turnoffautomatictermination.Name = "turnoffautomatictermination"
        Me.turnoffautomatictermination.Size = New System.Drawing.Size(267, 19)
        Me.turnoffautomatictermination.TabIndex = 7
        Me.turnoffautomatictermination.Text = "Turn Off Automatic Applications Termination"
        Me.ToolTip12.SetToolTip(Me.turnoffautomatictermination, resources.GetString("turnoffautomatictermination.ToolTip"))
        Me.turnoffautomatictermination.UseVisualStyleBackColor = True
        '
        'usesmalltaskbaricons
        '
        Me.usesmalltaskbaricons.AutoSize = True
        Me.usesmalltaskbaricons.Location = New System.Drawing.Point(11, 39)
        Me.usesmalltaskbaricons.Margin = New System.Windows.Forms.Padding(2)
        Me.usesmalltaskbaricons.Name = "usesmalltaskbaricons"
        Me.usesmalltaskbaricons.Size = New System.Drawing.Size(152, 19)
        Me.usesmalltaskbaricons.TabIndex = 8
        Me.usesmalltaskbaricons.Text = "Use Small Taskbar Icons"
        Me.ToolTip12.SetToolTip(Me.usesmalltaskbaricons, "It will make taskbar icons look smaller")
        Me.usesmalltaskbaricons.UseVisualStyleBackColor = True
        '
        'showballoons
        '
        Me.showballoons.AutoSize = True
        Me.showballoons.Location = New System.Drawing.Point(11, 66)
        Me.showballoons.Margin = New System.Windows.Forms.Padding(2)
        Me.showballoons.Name = "showballoons"
        Me.showballoons.Size = New System.Drawing.Size(209, 19)
        Me.showballoons.TabIndex = 6
        Me.showballoons.Text = "Show Balloons In Notification Area"
    End Sub
End Class
