Partial Public Class App1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'disablewinmediacenter
        '
        Me.disablewinmediacenter.Location = New System.Drawing.Point(14, 24)
        Me.disablewinmediacenter.Margin = New System.Windows.Forms.Padding(2)
        Me.disablewinmediacenter.Name = "disablewinmediacenter"
        Me.disablewinmediacenter.Size = New System.Drawing.Size(190, 19)
        Me.disablewinmediacenter.TabIndex = 10
        Me.disablewinmediacenter.Text = "Disable Windows Media Center"
        Me.ToolTip12.SetToolTip(Me.disablewinmediacenter, "This will simply disable Windows Media Center if installed.")
        Me.disablewinmediacenter.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.turnoffuser)
        Me.GroupBox11.Controls.Add(Me.disabledisplayper)
        Me.GroupBox11.Controls.Add(Me.disableaccesstotaskbarcon)
        Me.GroupBox11.Controls.Add(Me.disablechangingwallpaper)
        Me.GroupBox11.Controls.Add(Me.restrictaccesstotaskbarandstart)
        Me.GroupBox11.Controls.Add(Me.disableexplorercontextmenu)
        Me.GroupBox11.Location = New System.Drawing.Point(9, 230)
        Me.GroupBox11.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox11.Size = New System.Drawing.Size(654, 97)
        Me.GroupBox11.TabIndex = 1
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Explorer and Taskbar"
        '
        'turnoffuser
        '
        Me.turnoffuser.AutoSize = True
        Me.turnoffuser.Location = New System.Drawing.Point(386, 48)
        Me.turnoffuser.Margin = New System.Windows.Forms.Padding(2)
        Me.turnoffuser.Name = "turnoffuser"
        Me.turnoffuser.Size = New System.Drawing.Size(146, 19)
        Me.turnoffuser.TabIndex = 5
        Me.turnoffuser.Text = "Turn Off User Tracking"
        Me.ToolTip12.SetToolTip(Me.turnoffuser, "This will prevent the system from tracking the user activities like showing recen" & _
        "ts in jumplists etc.")
        Me.turnoffuser.UseVisualStyleBackColor = True
        '
        'disabledisplayper
        '
        Me.disabledisplayper.AutoSize = True
        Me.disabledisplayper.Location = New System.Drawing.Point(386, 71)
        Me.disabledisplayper.Margin = New System.Windows.Forms.Padding(2)
        Me.disabledisplayper.Name = "disabledisplayper"
        Me.disabledisplayper.Size = New System.Drawing.Size(188, 19)
        Me.disabledisplayper.TabIndex = 10
        Me.disabledisplayper.Text = "Disable Display Personalization"
        Me.ToolTip12.SetToolTip(Me.disabledisplayper, "This will simply disable access to Personalization settings.")
        Me.disabledisplayper.UseVisualStyleBackColor = True
        '
        'disableaccesstotaskbarcon
        '
        Me.disableaccesstotaskbarcon.AutoSize = True
        Me.disableaccesstotaskbarcon.Location = New System.Drawing.Point(14, 47)
        Me.disableaccesstotaskbarcon.Margin = New System.Windows.Forms.Padding(2)
        Me.disableaccesstotaskbarcon.Name = "disableaccesstotaskbarcon"
        Me.disableaccesstotaskbarcon.Size = New System.Drawing.Size(242, 19)
        Me.disableaccesstotaskbarcon.TabIndex = 10
        Me.disableaccesstotaskbarcon.Text = "Disable Access To Taskbar Context Menu"
        Me.ToolTip12.SetToolTip(Me.disableaccesstotaskbarcon, "This option will simply restrict taskbar's right click menu from opening")
        Me.disableaccesstotaskbarcon.UseVisualStyleBackColor = True
        '
        'disablechangingwallpaper
        '
        Me.disablechangingwallpaper.AutoSize = True
        Me.disablechangingwallpaper.Location = New System.Drawing.Point(386, 25)
        Me.disablechangingwallpaper.Margin = New System.Windows.Forms.Padding(2)
        Me.disablechangingwallpaper.Name = "disablechangingwallpaper"
        Me.disablechangingwallpaper.Size = New System.Drawing.Size(175, 19)
        Me.disablechangingwallpaper.TabIndex = 10
        Me.disablechangingwallpaper.Text = "Disable Changing Wallpaper"
        Me.ToolTip12.SetToolTip(Me.disablechangingwallpaper, "It will disable any action to bring changes to desktop background.")
        Me.disablechangingwallpaper.UseVisualStyleBackColor = True
        '
        'restrictaccesstotaskbarandstart
        '
        Me.restrictaccesstotaskbarandstart.AutoSize = True
        Me.restrictaccesstotaskbarandstart.Location = New System.Drawing.Point(14, 71)
        Me.restrictaccesstotaskbarandstart.Margin = New System.Windows.Forms.Padding(2)
        Me.restrictaccesstotaskbarandstart.Name = "restrictaccesstotaskbarandstart"
        Me.restrictaccesstotaskbarandstart.Size = New System.Drawing.Size(307, 19)
        Me.restrictaccesstotaskbarandstart.TabIndex = 10
        Me.restrictaccesstotaskbarandstart.Text = "Restrict Access To Taskbar And Start Menu Properties"
        Me.ToolTip12.SetToolTip(Me.restrictaccesstotaskbarandstart, "It will not let Taskbar and Start Menu Properties open")
        Me.restrictaccesstotaskbarandstart.UseVisualStyleBackColor = True
        '
        'disableexplorercontextmenu
        '
        Me.disableexplorercontextmenu.AutoSize = True
        Me.disableexplorercontextmenu.Location = New System.Drawing.Point(14, 24)
        Me.disableexplorercontextmenu.Margin = New System.Windows.Forms.Padding(2)
        Me.disableexplorercontextmenu.Name = "disableexplorercontextmenu"
        Me.disableexplorercontextmenu.Size = New System.Drawing.Size(195, 19)
        Me.disableexplorercontextmenu.TabIndex = 10
        Me.disableexplorercontextmenu.Text = "Disable Explorer's Context Menu"
        Me.ToolTip12.SetToolTip(Me.disableexplorercontextmenu, "This will simply disable access to the explorer's right-click menu")
        Me.disableexplorercontextmenu.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.disableinternetcomm)
        Me.GroupBox4.Controls.Add(Me.disablesnapins)
        Me.GroupBox4.Controls.Add(Me.disableadminshares)
        Me.GroupBox4.Controls.Add(Me.disablefolderoptionsmenu)
        Me.GroupBox4.Controls.Add(Me.disableencryptingfile)
        Me.GroupBox4.Controls.Add(Me.disablesysrestore)
        Me.GroupBox4.Controls.Add(Me.disablecolorandappear)
        Me.GroupBox4.Controls.Add(Me.disablecmndprompt)
        Me.GroupBox4.Controls.Add(Me.disablewinkeyshortcuts)
        Me.GroupBox4.Controls.Add(Me.disabletskmngr)
        Me.GroupBox4.Controls.Add(Me.disablecontrlpanel)
        Me.GroupBox4.Controls.Add(Me.disableautologon)
        Me.GroupBox4.Controls.Add(Me.disabletheability)
        Me.GroupBox4.Controls.Add(Me.disabletheabilityofshutdown)
        Me.GroupBox4.Controls.Add(Me.disableuseraccountcontrol)
        Me.GroupBox4.Controls.Add(Me.disableregedit)
        Me.GroupBox4.Location = New System.Drawing.Point(9, 4)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox4.Size = New System.Drawing.Size(654, 224)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Primary Functioning"
        '
        'disableinternetcomm
        '
        Me.disableinternetcomm.AutoSize = True
        Me.disableinternetcomm.Location = New System.Drawing.Point(386, 96)
        Me.disableinternetcomm.Margin = New System.Windows.Forms.Padding(2)
        Me.disableinternetcomm.Name = "disableinternetcomm"
        Me.disableinternetcomm.Size = New System.Drawing.Size(198, 19)
        Me.disableinternetcomm.TabIndex = 7
        Me.disableinternetcomm.Text = "Disable Internet Communication"
        Me.ToolTip12.SetToolTip(Me.disableinternetcomm, "This simply disables the communication of the computer with Internet.")
        Me.disableinternetcomm.UseVisualStyleBackColor = True
        '
        'disablesnapins
        '
        Me.disablesnapins.AutoSize = True
        Me.disablesnapins.Location = New System.Drawing.Point(386, 144)
        Me.disablesnapins.Margin = New System.Windows.Forms.Padding(2)
        Me.disablesnapins.Name = "disablesnapins"
        Me.disablesnapins.Size = New System.Drawing.Size(146, 19)
        Me.disablesnapins.TabIndex = 7
        Me.disablesnapins.Text = "Disable MMC Snap-ins"
        Me.ToolTip12.SetToolTip(Me.disablesnapins, "This option disables Microsoft Management Consoles (MMC)")
        Me.disablesnapins.UseVisualStyleBackColor = True
        '
        'disableadminshares
        '
        Me.disableadminshares.AutoSize = True
        Me.disableadminshares.Location = New System.Drawing.Point(14, 192)
        Me.disableadminshares.Margin = New System.Windows.Forms.Padding(2)
        Me.disableadminshares.Name = "disableadminshares"
        Me.disableadminshares.Size = New System.Drawing.Size(259, 19)
        Me.disableadminshares.TabIndex = 7
        Me.disableadminshares.Text = "Disable Administrative Shares (e.g. ADMIN$)"
        Me.ToolTip12.SetToolTip(Me.disableadminshares, "This option disables the creation of network share folders like ADMIN$ etc.")
        Me.disableadminshares.UseVisualStyleBackColor = True
        '
        'disablefolderoptionsmenu
        '
        Me.disablefolderoptionsmenu.AutoSize = True
        Me.disablefolderoptionsmenu.Location = New System.Drawing.Point(386, 168)
        Me.disablefolderoptionsmenu.Margin = New System.Windows.Forms.Padding(2)
        Me.disablefolderoptionsmenu.Name = "disablefolderoptionsmenu"
        Me.disablefolderoptionsmenu.Size = New System.Drawing.Size(179, 19)
        Me.disablefolderoptionsmenu.TabIndex = 10
        Me.disablefolderoptionsmenu.Text = "Disable Folder Options Menu"
        Me.ToolTip12.SetToolTip(Me.disablefolderoptionsmenu, "It will disable Folder Options")
        Me.disablefolderoptionsmenu.UseVisualStyleBackColor = True
        '
        'disableencryptingfile
        '
        Me.disableencryptingfile.AutoSize = True
        Me.disableencryptingfile.Location = New System.Drawing.Point(386, 192)
        Me.disableencryptingfile.Margin = New System.Windows.Forms.Padding(2)
        Me.disableencryptingfile.Name = "disableencryptingfile"
        Me.disableencryptingfile.Size = New System.Drawing.Size(186, 19)
        Me.disableencryptingfile.TabIndex = 7
        Me.disableencryptingfile.Text = "Disable Encrypting File System"
        Me.ToolTip12.SetToolTip(Me.disableencryptingfile, "This option disables Encrypting File System which is responsible for securing dat" & _
        "a on NTFS Volumes. It will also decrease the load on processor.")
        Me.disableencryptingfile.UseVisualStyleBackColor = True
        '
        'disablesysrestore
        '
        Me.disablesysrestore.AutoSize = True
        Me.disablesysrestore.Location = New System.Drawing.Point(386, 120)
        Me.disablesysrestore.Margin = New System.Windows.Forms.Padding(2)
        Me.disablesysrestore.Name = "disablesysrestore"
        Me.disablesysrestore.Size = New System.Drawing.Size(224, 19)
        Me.disablesysrestore.TabIndex = 6
        Me.disablesysrestore.Text = "Disable System Restore Configuration"
        Me.ToolTip12.SetToolTip(Me.disablesysrestore, "This option simply disables System Restore Configuration.")
        Me.disablesysrestore.UseVisualStyleBackColor = True
        '
        'disablecolorandappear
        '
        Me.disablecolorandappear.AutoSize = True
        Me.disablecolorandappear.Location = New System.Drawing.Point(14, 144)
        Me.disablecolorandappear.Margin = New System.Windows.Forms.Padding(2)
        Me.disablecolorandappear.Name = "disablecolorandappear"
        Me.disablecolorandappear.Size = New System.Drawing.Size(232, 19)
        Me.disablecolorandappear.TabIndex = 5
        Me.disablecolorandappear.Text = "Disable Color And Appearence Settings"
        Me.ToolTip12.SetToolTip(Me.disablecolorandappear, "This option simply disables Color And Appearence Settings.")
        Me.disablecolorandappear.UseVisualStyleBackColor = True
        '
        'disablecmndprompt
        '
        Me.disablecmndprompt.AutoSize = True
        Me.disablecmndprompt.Location = New System.Drawing.Point(14, 120)
        Me.disablecmndprompt.Margin = New System.Windows.Forms.Padding(2)
        Me.disablecmndprompt.Name = "disablecmndprompt"
        Me.disablecmndprompt.Size = New System.Drawing.Size(167, 19)
        Me.disablecmndprompt.TabIndex = 4
        Me.disablecmndprompt.Text = "Disable Command Prompt"
        Me.ToolTip12.SetToolTip(Me.disablecmndprompt, "This option simply disables Command Prompt.")
        Me.disablecmndprompt.UseVisualStyleBackColor = True
        '
        'disablewinkeyshortcuts
        '
        Me.disablewinkeyshortcuts.AutoSize = True
        Me.disablewinkeyshortcuts.Location = New System.Drawing.Point(14, 96)
        Me.disablewinkeyshortcuts.Margin = New System.Windows.Forms.Padding(2)
        Me.disablewinkeyshortcuts.Name = "disablewinkeyshortcuts"
        Me.disablewinkeyshortcuts.Size = New System.Drawing.Size(160, 19)
        Me.disablewinkeyshortcuts.TabIndex = 3
        Me.disablewinkeyshortcuts.Text = "Disable WinKey Shortcuts"
        Me.ToolTip12.SetToolTip(Me.disablewinkeyshortcuts, "This option simply disables keyboard shortcuts.")
        Me.disablewinkeyshortcuts.UseVisualStyleBackColor = True
        '
        'disabletskmngr
        '
        Me.disabletskmngr.AutoSize = True
        Me.disabletskmngr.Location = New System.Drawing.Point(14, 72)
        Me.disabletskmngr.Margin = New System.Windows.Forms.Padding(2)
        Me.disabletskmngr.Name = "disabletskmngr"
        Me.disabletskmngr.Size = New System.Drawing.Size(141, 19)
        Me.disabletskmngr.TabIndex = 2
        Me.disabletskmngr.Text = "Disable Task Manager"
        Me.ToolTip12.SetToolTip(Me.disabletskmngr, "This option will simply disable Task Manager")
        Me.disabletskmngr.UseVisualStyleBackColor = True
        '
        'disablecontrlpanel
        '
        Me.disablecontrlpanel.AutoSize = True
        Me.disablecontrlpanel.Location = New System.Drawing.Point(14, 48)
        Me.disablecontrlpanel.Margin = New System.Windows.Forms.Padding(2)
        Me.disablecontrlpanel.Name = "disablecontrlpanel"
        Me.disablecontrlpanel.Size = New System.Drawing.Size(139, 19)
        Me.disablecontrlpanel.TabIndex = 1
        Me.disablecontrlpanel.Text = "Disable Control Panel"
        Me.ToolTip12.SetToolTip(Me.disablecontrlpanel, "This option simply disables Control Panel.")
        Me.disablecontrlpanel.UseVisualStyleBackColor = True
        '
        'disableautologon
        '
        Me.disableautologon.AutoSize = True
        Me.disableautologon.Location = New System.Drawing.Point(14, 168)
        Me.disableautologon.Margin = New System.Windows.Forms.Padding(2)
        Me.disableautologon.Name = "disableautologon"
        Me.disableautologon.Size = New System.Drawing.Size(270, 19)
        Me.disableautologon.TabIndex = 0
        Me.disableautologon.Text = "Disable The Auto Logon Shift Override Feature"
        Me.ToolTip12.SetToolTip(Me.disableautologon, "This option disables overriding the automatic login feature by pressing SHIFT but" & _
        "ton.")
        Me.disableautologon.UseVisualStyleBackColor = True
        '
        'disabletheability
        '
        Me.disabletheability.AutoSize = True
        Me.disabletheability.Location = New System.Drawing.Point(386, 72)
        Me.disabletheability.Margin = New System.Windows.Forms.Padding(2)
        Me.disabletheability.Name = "disabletheability"
        Me.disabletheability.Size = New System.Drawing.Size(184, 19)
        Me.disabletheability.TabIndex = 0
        Me.disabletheability.Text = "Disable The Ability To Log Off"
        Me.ToolTip12.SetToolTip(Me.disabletheability, "This option removes Log Off option from system.")
        Me.disabletheability.UseVisualStyleBackColor = True
        '
        'disabletheabilityofshutdown
        '
        Me.disabletheabilityofshutdown.AutoSize = True
        Me.disabletheabilityofshutdown.Location = New System.Drawing.Point(386, 48)
        Me.disabletheabilityofshutdown.Margin = New System.Windows.Forms.Padding(2)
        Me.disabletheabilityofshutdown.Name = "disabletheabilityofshutdown"
        Me.disabletheabilityofshutdown.Size = New System.Drawing.Size(198, 19)
        Me.disabletheabilityofshutdown.TabIndex = 0
        Me.disabletheabilityofshutdown.Text = "Disable The Ability To Shutdown"
        Me.ToolTip12.SetToolTip(Me.disabletheabilityofshutdown, "This option removes the Shutdown option from system.")
        Me.disabletheabilityofshutdown.UseVisualStyleBackColor = True
        '
        'disableuseraccountcontrol
        '
        Me.disableuseraccountcontrol.AutoSize = True
        Me.disableuseraccountcontrol.Location = New System.Drawing.Point(386, 24)
        Me.disableuseraccountcontrol.Margin = New System.Windows.Forms.Padding(2)
        Me.disableuseraccountcontrol.Name = "disableuseraccountcontrol"
        Me.disableuseraccountcontrol.Size = New System.Drawing.Size(181, 19)
        Me.disableuseraccountcontrol.TabIndex = 0
        Me.disableuseraccountcontrol.Text = "Disable User Account Control"
        Me.ToolTip12.SetToolTip(Me.disableuseraccountcontrol, "This options simply disables User Account Control.")
        Me.disableuseraccountcontrol.UseVisualStyleBackColor = True
        '
        'disableregedit
        '
        Me.disableregedit.AutoSize = True
        Me.disableregedit.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.disableregedit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Coral
        Me.disableregedit.Location = New System.Drawing.Point(14, 24)
        Me.disableregedit.Margin = New System.Windows.Forms.Padding(2)
        Me.disableregedit.Name = "disableregedit"
        Me.disableregedit.Size = New System.Drawing.Size(143, 19)
        Me.disableregedit.TabIndex = 0
        Me.disableregedit.Text = "Disable Registry Editor"
        Me.ToolTip12.SetToolTip(Me.disableregedit, "This simply disables Registry Editor.")
        Me.disableregedit.UseVisualStyleBackColor = True
        '
        'taskbar1
        '
        Me.taskbar1.Controls.Add(Me.GroupBox7)
        Me.taskbar1.Controls.Add(Me.GroupBox6)
        Me.taskbar1.Controls.Add(Me.GroupBox5)
        Me.taskbar1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.taskbar1.Location = New System.Drawing.Point(4, 24)
        Me.taskbar1.Margin = New System.Windows.Forms.Padding(2)
        Me.taskbar1.Name = "taskbar1"
        Me.taskbar1.Size = New System.Drawing.Size(669, 487)
        Me.taskbar1.TabIndex = 6
        Me.taskbar1.Text = "Taskbar"
        Me.taskbar1.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.val)
        Me.GroupBox7.Controls.Add(Me.Label17)
        Me.GroupBox7.Controls.Add(Me.delaytime)
        Me.GroupBox7.Controls.Add(Me.Button2)
        Me.GroupBox7.Controls.Add(Me.Label16)
        Me.GroupBox7.Controls.Add(Me.rightmargin)
        Me.GroupBox7.Controls.Add(Me.Label15)
        Me.GroupBox7.Controls.Add(Me.leftmargin)
        Me.GroupBox7.Controls.Add(Me.Label14)
        Me.GroupBox7.Controls.Add(Me.bottommargin)
        Me.GroupBox7.Controls.Add(Me.Label13)
        Me.GroupBox7.Controls.Add(Me.topmargin)
        Me.GroupBox7.Controls.Add(Me.Label12)
        Me.GroupBox7.Controls.Add(Me.Label11)
        Me.GroupBox7.Controls.Add(Me.minthumbnail)
        Me.GroupBox7.Controls.Add(Me.slide5)
        Me.GroupBox7.Controls.Add(Me.maxthumbnail)
        Me.GroupBox7.Controls.Add(Me.slide4)
        Me.GroupBox7.Controls.Add(Me.slide1)
        Me.GroupBox7.Controls.Add(Me.slide3)
        Me.GroupBox7.Controls.Add(Me.slide2)
        Me.GroupBox7.Controls.Add(Me.slide11)
        Me.GroupBox7.Location = New System.Drawing.Point(9, 221)
        Me.GroupBox7.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox7.Size = New System.Drawing.Size(653, 257)
        Me.GroupBox7.TabIndex = 34
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Taskbar Thumbnail"
        '
        'val
        '
        Me.val.BackColor = System.Drawing.Color.White
        Me.val.Location = New System.Drawing.Point(498, 224)
        Me.val.Margin = New System.Windows.Forms.Padding(2)
        Me.val.Name = "val"
        Me.val.ReadOnly = True
        Me.val.Size = New System.Drawing.Size(40, 23)
        Me.val.TabIndex = 57
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(8, 31)
        Me.Label17.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(112, 15)
        Me.Label17.TabIndex = 40
        Me.Label17.Text = "Min Thumbnail Size"
        '
        'delaytime
        '
        Me.delaytime.AutoSize = False
        Me.delaytime.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.delaytime.Location = New System.Drawing.Point(166, 226)
        Me.delaytime.Margin = New System.Windows.Forms.Padding(2)
        Me.delaytime.Maximum = 9999
        Me.delaytime.Minimum = 1
        Me.delaytime.Name = "delaytime"
        Me.delaytime.Size = New System.Drawing.Size(307, 24)
        Me.delaytime.TabIndex = 56
        Me.delaytime.TickStyle = System.Windows.Forms.TickStyle.None
        Me.delaytime.Value = 1
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(560, 95)
        Me.Button2.Margin = New System.Windows.Forms.Padding(2)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(78, 58)
        Me.Button2.TabIndex = 54
        Me.Button2.Text = "Restore Defaults"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(9, 95)
        Me.Label16.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(69, 15)
        Me.Label16.TabIndex = 41
        Me.Label16.Text = "Top Margin"
        '
        'rightmargin
        '
        Me.rightmargin.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.rightmargin.Location = New System.Drawing.Point(166, 194)
        Me.rightmargin.Margin = New System.Windows.Forms.Padding(2)
        Me.rightmargin.Maximum = 250
        Me.rightmargin.Name = "rightmargin"
        Me.rightmargin.Size = New System.Drawing.Size(307, 45)
        Me.rightmargin.TabIndex = 46
        Me.rightmargin.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(9, 127)
        Me.Label15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(88, 15)
        Me.Label15.TabIndex = 36
        Me.Label15.Text = "Bottom Margin"
        '
        'leftmargin
        '
        Me.leftmargin.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.leftmargin.Location = New System.Drawing.Point(166, 161)
        Me.leftmargin.Margin = New System.Windows.Forms.Padding(2)
        Me.leftmargin.Maximum = 250
        Me.leftmargin.Name = "leftmargin"
        Me.leftmargin.Size = New System.Drawing.Size(307, 45)
        Me.leftmargin.TabIndex = 47
        Me.leftmargin.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(8, 64)
        Me.Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(113, 15)
        Me.Label14.TabIndex = 35
        Me.Label14.Text = "Max Thumbnail Size"
        '
        'bottommargin
        '
        Me.bottommargin.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.bottommargin.Location = New System.Drawing.Point(166, 128)
        Me.bottommargin.Margin = New System.Windows.Forms.Padding(2)
        Me.bottommargin.Maximum = 250
        Me.bottommargin.Name = "bottommargin"
        Me.bottommargin.Size = New System.Drawing.Size(307, 45)
        Me.bottommargin.TabIndex = 44
        Me.bottommargin.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(9, 160)
        Me.Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(68, 15)
        Me.Label13.TabIndex = 37
        Me.Label13.Text = "Left Margin"
        '
        'topmargin
        '
        Me.topmargin.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.topmargin.Location = New System.Drawing.Point(166, 95)
        Me.topmargin.Margin = New System.Windows.Forms.Padding(2)
        Me.topmargin.Maximum = 250
        Me.topmargin.Name = "topmargin"
        Me.topmargin.Size = New System.Drawing.Size(307, 45)
        Me.topmargin.TabIndex = 45
        Me.topmargin.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(9, 191)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(76, 15)
        Me.Label12.TabIndex = 39
        Me.Label12.Text = "Right Margin"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(9, 223)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(66, 15)
        Me.Label11.TabIndex = 38
        Me.Label11.Text = "Delay Time"
        '
        'minthumbnail
        '
        Me.minthumbnail.AutoSize = False
        Me.minthumbnail.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.minthumbnail.Location = New System.Drawing.Point(166, 28)
        Me.minthumbnail.Margin = New System.Windows.Forms.Padding(2)
        Me.minthumbnail.Maximum = 512
        Me.minthumbnail.Name = "minthumbnail"
        Me.minthumbnail.Size = New System.Drawing.Size(307, 29)
        Me.minthumbnail.TabIndex = 43
        Me.minthumbnail.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'slide5
        '
        Me.slide5.BackColor = System.Drawing.Color.White
        Me.slide5.Location = New System.Drawing.Point(498, 190)
        Me.slide5.Margin = New System.Windows.Forms.Padding(2)
        Me.slide5.Name = "slide5"
        Me.slide5.ReadOnly = True
        Me.slide5.Size = New System.Drawing.Size(40, 23)
        Me.slide5.TabIndex = 50
        '
        'maxthumbnail
        '
        Me.maxthumbnail.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.maxthumbnail.Location = New System.Drawing.Point(166, 62)
        Me.maxthumbnail.Margin = New System.Windows.Forms.Padding(2)
        Me.maxthumbnail.Maximum = 512
        Me.maxthumbnail.Name = "maxthumbnail"
        Me.maxthumbnail.Size = New System.Drawing.Size(307, 45)
        Me.maxthumbnail.TabIndex = 42
        Me.maxthumbnail.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'slide4
        '
        Me.slide4.BackColor = System.Drawing.Color.White
        Me.slide4.Location = New System.Drawing.Point(498, 157)
        Me.slide4.Margin = New System.Windows.Forms.Padding(2)
        Me.slide4.Name = "slide4"
        Me.slide4.ReadOnly = True
        Me.slide4.Size = New System.Drawing.Size(40, 23)
        Me.slide4.TabIndex = 49
        '
        'slide1
        '
        Me.slide1.BackColor = System.Drawing.Color.White
        Me.slide1.Location = New System.Drawing.Point(498, 24)
        Me.slide1.Margin = New System.Windows.Forms.Padding(2)
        Me.slide1.Name = "slide1"
        Me.slide1.ReadOnly = True
        Me.slide1.Size = New System.Drawing.Size(40, 23)
        Me.slide1.TabIndex = 48
        '
        'slide3
        '
        Me.slide3.BackColor = System.Drawing.Color.White
        Me.slide3.Location = New System.Drawing.Point(498, 122)
        Me.slide3.Margin = New System.Windows.Forms.Padding(2)
        Me.slide3.Name = "slide3"
        Me.slide3.ReadOnly = True
        Me.slide3.Size = New System.Drawing.Size(40, 23)
        Me.slide3.TabIndex = 51
        '
        'slide2
        '
        Me.slide2.BackColor = System.Drawing.Color.White
        Me.slide2.Location = New System.Drawing.Point(498, 89)
        Me.slide2.Margin = New System.Windows.Forms.Padding(2)
        Me.slide2.Name = "slide2"
        Me.slide2.ReadOnly = True
        Me.slide2.Size = New System.Drawing.Size(40, 23)
        Me.slide2.TabIndex = 52
        '
        'slide11
        '
        Me.slide11.BackColor = System.Drawing.Color.White
        Me.slide11.Location = New System.Drawing.Point(498, 57)
        Me.slide11.Margin = New System.Windows.Forms.Padding(2)
        Me.slide11.Name = "slide11"
        Me.slide11.ReadOnly = True
        Me.slide11.Size = New System.Drawing.Size(40, 23)
        Me.slide11.TabIndex = 53
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Taskbar)
        Me.GroupBox6.Controls.Add(Me.space)
        Me.GroupBox6.Controls.Add(Me.clock)
        Me.GroupBox6.Controls.Add(Me.taskbuttons)
        Me.GroupBox6.Location = New System.Drawing.Point(9, 145)
        Me.GroupBox6.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox6.Size = New System.Drawing.Size(653, 72)
        Me.GroupBox6.TabIndex = 33
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Quick Actions (No need of clicking 'Apply')"
        '
        'Taskbar
        '
        Me.Taskbar.AutoSize = True
        Me.Taskbar.BackColor = System.Drawing.Color.Transparent
        Me.Taskbar.ForeColor = System.Drawing.Color.Black
        Me.Taskbar.Location = New System.Drawing.Point(11, 21)
        Me.Taskbar.Name = "Taskbar"
        Me.Taskbar.Size = New System.Drawing.Size(113, 19)
        Me.Taskbar.TabIndex = 23
        Me.Taskbar.Text = "Remove Taskbar"
        Me.ToolTip12.SetToolTip(Me.Taskbar, "This will remove taskbar temporarily.")
        Me.Taskbar.UseVisualStyleBackColor = False
        '
        'space
        '
        Me.space.AutoSize = True
        Me.space.BackColor = System.Drawing.Color.Transparent
        Me.space.Location = New System.Drawing.Point(11, 42)
        Me.space.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.space.Name = "space"
        Me.space.Size = New System.Drawing.Size(250, 19)
        Me.space.TabIndex = 29
        Me.space.Text = "Show Clock In Middle Of Notification Area"
        Me.ToolTip12.SetToolTip(Me.space, "Clock present in taskbar will be shown in middle of Notification Area and it is " & _
        "temporary.")
        Me.space.UseVisualStyleBackColor = False
        '
        'clock
        '
        Me.clock.AutoSize = True
        Me.clock.BackColor = System.Drawing.Color.Transparent
        Me.clock.Location = New System.Drawing.Point(386, 20)
        Me.clock.Name = "clock"
        Me.clock.Size = New System.Drawing.Size(102, 19)
        Me.clock.TabIndex = 24
        Me.clock.Text = "Remove Clock"
        Me.ToolTip12.SetToolTip(Me.clock, "This will remove the clock from taskbar temporarily.")
        Me.clock.UseVisualStyleBackColor = False
        '
        'taskbuttons
        '
        Me.taskbuttons.AutoSize = True
        Me.taskbuttons.BackColor = System.Drawing.Color.Transparent
        Me.taskbuttons.Location = New System.Drawing.Point(386, 42)
        Me.taskbuttons.Name = "taskbuttons"
        Me.taskbuttons.Size = New System.Drawing.Size(157, 19)
        Me.taskbuttons.TabIndex = 25
        Me.taskbuttons.Text = "Remove Taskbar Buttons"
        Me.ToolTip12.SetToolTip(Me.taskbuttons, "This will remove some of items of notification area temporarily.")
        Me.taskbuttons.UseVisualStyleBackColor = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.ComboBox2)
        Me.GroupBox5.Controls.Add(Me.Label19)
        Me.GroupBox5.Controls.Add(Me.removeactioncenter)
        Me.GroupBox5.Controls.Add(Me.removebattery)
        Me.GroupBox5.Controls.Add(Me.clockforever)
        Me.GroupBox5.Controls.Add(Me.network)
        Me.GroupBox5.Controls.Add(Me.volume)
        Me.GroupBox5.Controls.Add(Me.notifyarea)
        Me.GroupBox5.Location = New System.Drawing.Point(9, 5)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox5.Size = New System.Drawing.Size(653, 133)
        Me.GroupBox5.TabIndex = 32
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Appearence"
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownHeight = 90
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.IntegralHeight = False
        Me.ComboBox2.ItemHeight = 15
        Me.ComboBox2.Items.AddRange(New Object() {"Always Group", "Group When Taskbar Is Full", "Never Group"})
        Me.ComboBox2.Location = New System.Drawing.Point(204, 96)
        Me.ComboBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(222, 23)
        Me.ComboBox2.Sorted = True
        Me.ComboBox2.TabIndex = 16
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(8, 100)
        Me.Label19.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(148, 15)
        Me.Label19.TabIndex = 15
        Me.Label19.Text = "Taskbar Buttons Grouping:"
        '
        'removeactioncenter
        '
        Me.removeactioncenter.AutoSize = True
        Me.removeactioncenter.BackColor = System.Drawing.Color.Transparent
        Me.removeactioncenter.Location = New System.Drawing.Point(11, 68)
        Me.removeactioncenter.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.removeactioncenter.Name = "removeactioncenter"
        Me.removeactioncenter.Size = New System.Drawing.Size(295, 19)
        Me.removeactioncenter.TabIndex = 27
        Me.removeactioncenter.Text = "Remove Action Center Icon From Notification Area"
        Me.ToolTip12.SetToolTip(Me.removeactioncenter, "It will remove Action Center option present in notification area.")
        Me.removeactioncenter.UseVisualStyleBackColor = False
        '
        'removebattery
        '
        Me.removebattery.AutoSize = True
        Me.removebattery.BackColor = System.Drawing.Color.Transparent
        Me.removebattery.Location = New System.Drawing.Point(386, 68)
        Me.removebattery.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.removebattery.Name = "removebattery"
        Me.removebattery.Size = New System.Drawing.Size(267, 19)
        Me.removebattery.TabIndex = 27
        Me.removebattery.Text = "Remove Battery Meter From Notification Area"
        Me.ToolTip12.SetToolTip(Me.removebattery, "It will remove battery icon from notification area.")
        Me.removebattery.UseVisualStyleBackColor = False
        '
        'clockforever
        '
        Me.clockforever.AutoSize = True
        Me.clockforever.BackColor = System.Drawing.Color.Transparent
        Me.clockforever.Location = New System.Drawing.Point(386, 45)
        Me.clockforever.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.clockforever.Name = "clockforever"
        Me.clockforever.Size = New System.Drawing.Size(226, 19)
        Me.clockforever.TabIndex = 27
        Me.clockforever.Text = "Remove Clock From Notification Area"
        Me.ToolTip12.SetToolTip(Me.clockforever, "It will remove Clock icon from notification area.")
        Me.clockforever.UseVisualStyleBackColor = False
        '
        'network
        '
        Me.network.AutoSize = True
        Me.network.BackColor = System.Drawing.Color.Transparent
        Me.network.Location = New System.Drawing.Point(11, 45)
        Me.network.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.network.Name = "network"
        Me.network.Size = New System.Drawing.Size(267, 19)
        Me.network.TabIndex = 30
        Me.network.Text = "Remove Network Icon From Notification Area"
        Me.ToolTip12.SetToolTip(Me.network, "It will delete Network icon present in notification area.")
        Me.network.UseVisualStyleBackColor = False
        '
        'volume
        '
        Me.volume.AutoSize = True
        Me.volume.BackColor = System.Drawing.Color.Transparent
        Me.volume.Location = New System.Drawing.Point(11, 22)
        Me.volume.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.volume.Name = "volume"
        Me.volume.Size = New System.Drawing.Size(263, 19)
        Me.volume.TabIndex = 31
        Me.volume.Text = "Remove Volume Icon From Notification Area"
        Me.ToolTip12.SetToolTip(Me.volume, "It will remove Volume icon present in notification area.")
        Me.volume.UseVisualStyleBackColor = False
        '
        'notifyarea
        '
        Me.notifyarea.AutoSize = True
        Me.notifyarea.BackColor = System.Drawing.Color.Transparent
        Me.notifyarea.Location = New System.Drawing.Point(386, 22)
        Me.notifyarea.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.notifyarea.Name = "notifyarea"
        Me.notifyarea.Size = New System.Drawing.Size(162, 19)
        Me.notifyarea.TabIndex = 26
        Me.notifyarea.Text = "Remove Notification Area"
        Me.ToolTip12.SetToolTip(Me.notifyarea, "It will simply remove all objects present in notification area.")
        Me.notifyarea.UseVisualStyleBackColor = False
        '
        'Performance
        '
        Me.Performance.Controls.Add(Me.GroupBox12)
        Me.Performance.Controls.Add(Me.turnoffsearchindexer)
        Me.Performance.Controls.Add(Me.disableautomaticfolderviewdis)
        Me.Performance.Controls.Add(Me.alwaysunloaddlls)
        Me.Performance.Controls.Add(Me.restartshellauto)
        Me.Performance.Controls.Add(Me.disablesmooth)
        Me.Performance.Controls.Add(Me.increasepriorityof)
        Me.Performance.Controls.Add(Me.disablewinupdate)
        Me.Performance.Controls.Add(Me.disableprinterspool)
        Me.Performance.Controls.Add(Me.disablesuperfe)
        Me.Performance.Controls.Add(Me.disableprefetchser)
        Me.Performance.Controls.Add(Me.disablewinsecuritycenterservice)
        Me.Performance.Controls.Add(Me.disabletabletinout)
        Me.Performance.Controls.Add(Me.disablewintime)
        Me.Performance.Controls.Add(Me.autoendnonrespon)
        Me.Performance.Controls.Add(Me.third)
        Me.Performance.Controls.Add(Me.second)
        Me.Performance.Controls.Add(Me.thirdbar)
        Me.Performance.Controls.Add(Me.first)
        Me.Performance.Controls.Add(Me.Label26)
        Me.Performance.Controls.Add(Me.secondbar)
        Me.Performance.Controls.Add(Me.Label25)
        Me.Performance.Controls.Add(Me.firstbar)
        Me.Performance.Controls.Add(Me.Label24)
        Me.Performance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Performance.Location = New System.Drawing.Point(4, 24)
        Me.Performance.Margin = New System.Windows.Forms.Padding(2)
        Me.Performance.Name = "Performance"
        Me.Performance.Size = New System.Drawing.Size(669, 487)
        Me.Performance.TabIndex = 9
        Me.Performance.Text = "Performance Tweaks"
        Me.Performance.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.eightmb)
        Me.GroupBox12.Controls.Add(Me.sixmb)
        Me.GroupBox12.Controls.Add(Me.fourmb)
        Me.GroupBox12.Controls.Add(Me.threemb)
        Me.GroupBox12.Controls.Add(Me.twomb)
        Me.GroupBox12.Controls.Add(Me.onemb)
        Me.GroupBox12.Controls.Add(Me.halfmb)
        Me.GroupBox12.Controls.Add(Me.chothaimb)
        Me.GroupBox12.Location = New System.Drawing.Point(13, 371)
        Me.GroupBox12.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox12.Size = New System.Drawing.Size(234, 100)
        Me.GroupBox12.TabIndex = 4
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Choose L2 Cache"
        '
        'eightmb
        '
        Me.eightmb.AutoSize = True
        Me.eightmb.Location = New System.Drawing.Point(86, 70)
        Me.eightmb.Margin = New System.Windows.Forms.Padding(2)
        Me.eightmb.Name = "eightmb"
        Me.eightmb.Size = New System.Drawing.Size(52, 19)
        Me.eightmb.TabIndex = 0
        Me.eightmb.TabStop = True
        Me.eightmb.Text = "8 MB"
        Me.eightmb.UseVisualStyleBackColor = True
        '
        'sixmb
        '
        Me.sixmb.AutoSize = True
        Me.sixmb.Location = New System.Drawing.Point(12, 70)
        Me.sixmb.Margin = New System.Windows.Forms.Padding(2)
        Me.sixmb.Name = "sixmb"
        Me.sixmb.Size = New System.Drawing.Size(52, 19)
        Me.sixmb.TabIndex = 0
        Me.sixmb.TabStop = True
        Me.sixmb.Text = "6 MB"
        Me.sixmb.UseVisualStyleBackColor = True
        '
        'fourmb
        '
        Me.fourmb.AutoSize = True
        Me.fourmb.Location = New System.Drawing.Point(169, 45)
        Me.fourmb.Margin = New System.Windows.Forms.Padding(2)
        Me.fourmb.Name = "fourmb"
        Me.fourmb.Size = New System.Drawing.Size(52, 19)
        Me.fourmb.TabIndex = 0
        Me.fourmb.TabStop = True
        Me.fourmb.Text = "4 MB"
        Me.fourmb.UseVisualStyleBackColor = True
        '
        'threemb
        '
        Me.threemb.AutoSize = True
        Me.threemb.Location = New System.Drawing.Point(86, 45)
        Me.threemb.Margin = New System.Windows.Forms.Padding(2)
        Me.threemb.Name = "threemb"
        Me.threemb.Size = New System.Drawing.Size(52, 19)
        Me.threemb.TabIndex = 0
        Me.threemb.TabStop = True
        Me.threemb.Text = "3 MB"
        Me.threemb.UseVisualStyleBackColor = True
        '
        'twomb
        '
        Me.twomb.AutoSize = True
        Me.twomb.Location = New System.Drawing.Point(12, 45)
        Me.twomb.Margin = New System.Windows.Forms.Padding(2)
        Me.twomb.Name = "twomb"
        Me.twomb.Size = New System.Drawing.Size(52, 19)
        Me.twomb.TabIndex = 0
        Me.twomb.TabStop = True
        Me.twomb.Text = "2 MB"
        Me.twomb.UseVisualStyleBackColor = True
        '
        'onemb
        '
        Me.onemb.AutoSize = True
        Me.onemb.Location = New System.Drawing.Point(169, 22)
        Me.onemb.Margin = New System.Windows.Forms.Padding(2)
        Me.onemb.Name = "onemb"
        Me.onemb.Size = New System.Drawing.Size(52, 19)
        Me.onemb.TabIndex = 0
        Me.onemb.TabStop = True
        Me.onemb.Text = "1 MB"
        Me.onemb.UseVisualStyleBackColor = True
        '
        'halfmb
        '
        Me.halfmb.AutoSize = True
        Me.halfmb.Location = New System.Drawing.Point(86, 22)
        Me.halfmb.Margin = New System.Windows.Forms.Padding(2)
        Me.halfmb.Name = "halfmb"
        Me.halfmb.Size = New System.Drawing.Size(60, 19)
        Me.halfmb.TabIndex = 0
        Me.halfmb.TabStop = True
        Me.halfmb.Text = "512 KB"
        Me.halfmb.UseVisualStyleBackColor = True
        '
        'chothaimb
        '
        Me.chothaimb.AutoSize = True
        Me.chothaimb.Location = New System.Drawing.Point(12, 22)
        Me.chothaimb.Margin = New System.Windows.Forms.Padding(2)
        Me.chothaimb.Name = "chothaimb"
        Me.chothaimb.Size = New System.Drawing.Size(60, 19)
        Me.chothaimb.TabIndex = 0
        Me.chothaimb.TabStop = True
        Me.chothaimb.Text = "256 KB"
        Me.chothaimb.UseVisualStyleBackColor = True
        '
        'turnoffsearchindexer
        '
        Me.turnoffsearchindexer.AutoSize = True
        Me.turnoffsearchindexer.Location = New System.Drawing.Point(13, 292)
        Me.turnoffsearchindexer.Margin = New System.Windows.Forms.Padding(2)
        Me.turnoffsearchindexer.Name = "turnoffsearchindexer"
        Me.turnoffsearchindexer.Size = New System.Drawing.Size(150, 19)
        Me.turnoffsearchindexer.TabIndex = 3
        Me.turnoffsearchindexer.Text = "Turn Off Search Indexer"
        Me.ToolTip12.SetToolTip(Me.turnoffsearchindexer, "Search Indexer is a Windows feature that handles indexing of files for Windows Se" & _
        "arch, which fuels the file search engine.")
        Me.turnoffsearchindexer.UseVisualStyleBackColor = True
        '
        'disableautomaticfolderviewdis
        '
        Me.disableautomaticfolderviewdis.AutoSize = True
        Me.disableautomaticfolderviewdis.Location = New System.Drawing.Point(13, 268)
        Me.disableautomaticfolderviewdis.Margin = New System.Windows.Forms.Padding(2)
        Me.disableautomaticfolderviewdis.Name = "disableautomaticfolderviewdis"
        Me.disableautomaticfolderviewdis.Size = New System.Drawing.Size(241, 19)
        Me.disableautomaticfolderviewdis.TabIndex = 3
        Me.disableautomaticfolderviewdis.Text = "Disable Automatic Folder View Discovery"
        Me.ToolTip12.SetToolTip(Me.disableautomaticfolderviewdis, "This option will disable setting the automatic folder view according to files pre" & _
        "sent in folder")
        Me.disableautomaticfolderviewdis.UseVisualStyleBackColor = True
        '
        'alwaysunloaddlls
        '
        Me.alwaysunloaddlls.AutoSize = True
        Me.alwaysunloaddlls.Location = New System.Drawing.Point(13, 244)
        Me.alwaysunloaddlls.Margin = New System.Windows.Forms.Padding(2)
        Me.alwaysunloaddlls.Name = "alwaysunloaddlls"
        Me.alwaysunloaddlls.Size = New System.Drawing.Size(240, 19)
        Me.alwaysunloaddlls.TabIndex = 3
        Me.alwaysunloaddlls.Text = "Always Unload DLLs To Free Up Memory"
        Me.ToolTip12.SetToolTip(Me.alwaysunloaddlls, "This option will unload some unused DLL files to fast up the operating system")
        Me.alwaysunloaddlls.UseVisualStyleBackColor = True
        '
        'restartshellauto
        '
        Me.restartshellauto.AutoSize = True
        Me.restartshellauto.Location = New System.Drawing.Point(13, 220)
        Me.restartshellauto.Margin = New System.Windows.Forms.Padding(2)
        Me.restartshellauto.Name = "restartshellauto"
        Me.restartshellauto.Size = New System.Drawing.Size(257, 19)
        Me.restartshellauto.TabIndex = 3
        Me.restartshellauto.Text = "Restart Shell Automatically After Some Error"
        Me.ToolTip12.SetToolTip(Me.restartshellauto, "When some error occurs, this option will help you restarting the Windows Explorer" & _
        "")
        Me.restartshellauto.UseVisualStyleBackColor = True
        '
        'disablesmooth
        '
        Me.disablesmooth.AutoSize = True
        Me.disablesmooth.Location = New System.Drawing.Point(13, 340)
        Me.disablesmooth.Margin = New System.Windows.Forms.Padding(2)
        Me.disablesmooth.Name = "disablesmooth"
        Me.disablesmooth.Size = New System.Drawing.Size(158, 19)
        Me.disablesmooth.TabIndex = 3
        Me.disablesmooth.Text = "Disable Smooth Scrolling"
        Me.ToolTip12.SetToolTip(Me.disablesmooth, "It will disable the smooth scrolling feature of File Explorer to increase perform" & _
        "ance.")
        Me.disablesmooth.UseVisualStyleBackColor = True
        '
        'increasepriorityof
        '
        Me.increasepriorityof.AutoSize = True
        Me.increasepriorityof.Location = New System.Drawing.Point(13, 316)
        Me.increasepriorityof.Margin = New System.Windows.Forms.Padding(2)
        Me.increasepriorityof.Name = "increasepriorityof"
        Me.increasepriorityof.Size = New System.Drawing.Size(154, 19)
        Me.increasepriorityof.TabIndex = 3
        Me.increasepriorityof.Text = "Increase Priority Of IRQ8"
        Me.ToolTip12.SetToolTip(Me.increasepriorityof, "This will simply make some programs work faster.")
        Me.increasepriorityof.UseVisualStyleBackColor = True
        '
        'disablewinupdate
        '
        Me.disablewinupdate.AutoSize = True
        Me.disablewinupdate.Location = New System.Drawing.Point(391, 340)
        Me.disablewinupdate.Margin = New System.Windows.Forms.Padding(2)
        Me.disablewinupdate.Name = "disablewinupdate"
        Me.disablewinupdate.Size = New System.Drawing.Size(197, 19)
        Me.disablewinupdate.TabIndex = 3
        Me.disablewinupdate.Text = "Disable Windows Update Service"
        Me.ToolTip12.SetToolTip(Me.disablewinupdate, "As name states, it will disable Windows Update Service.")
        Me.disablewinupdate.UseVisualStyleBackColor = True
        '
        'disableprinterspool
        '
        Me.disableprinterspool.AutoSize = True
    End Sub
End Class
