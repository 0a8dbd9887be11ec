Partial Class App1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(App1))
        '
        'showballoons
        '
        Me.ToolTip12.SetToolTip(Me.showballoons, "This option tweaks the viewing property of messages that appear from notification " & _
        "area tray")
        Me.showballoons.UseVisualStyleBackColor = True
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(373, 12)
        Me.Label39.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(69, 15)
        Me.Label39.TabIndex = 11
        Me.Label39.Text = "DPI Scaling:"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(373, 42)
        Me.Label18.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(153, 15)
        Me.Label18.TabIndex = 11
        Me.Label18.Text = "Number of Jump List Items:"
        '
        'hideinactiveicons
        '
        Me.hideinactiveicons.AutoSize = True
        Me.hideinactiveicons.Location = New System.Drawing.Point(11, 93)
        Me.hideinactiveicons.Margin = New System.Windows.Forms.Padding(2)
        Me.hideinactiveicons.Name = "hideinactiveicons"
        Me.hideinactiveicons.Size = New System.Drawing.Size(250, 19)
        Me.hideinactiveicons.TabIndex = 5
        Me.hideinactiveicons.Text = "Hide Inactive Icons From Notification Area"
        Me.ToolTip12.SetToolTip(Me.hideinactiveicons, "This option will hide those icons from notification area which are not being used")
        Me.hideinactiveicons.UseVisualStyleBackColor = True
        '
        'Windows8
        '
        Me.Windows8.Controls.Add(Me.GroupBox16)
        Me.Windows8.Controls.Add(Me.GroupBox17)
        Me.Windows8.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Windows8.Location = New System.Drawing.Point(4, 24)
        Me.Windows8.Margin = New System.Windows.Forms.Padding(2)
        Me.Windows8.Name = "Windows8"
        Me.Windows8.Size = New System.Drawing.Size(669, 487)
        Me.Windows8.TabIndex = 13
        Me.Windows8.Text = "Modern UI"
        Me.Windows8.UseVisualStyleBackColor = True
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.dontreplacecmd)
        Me.GroupBox16.Controls.Add(Me.showcharms)
        Me.GroupBox16.Controls.Add(Me.showdesktopback)
        Me.GroupBox16.Controls.Add(Me.switchbtwrecentapps)
        Me.GroupBox16.Controls.Add(Me.listdesktopapps)
        Me.GroupBox16.Controls.Add(Me.gotodesktopinstead)
        Me.GroupBox16.Controls.Add(Me.showtheapps)
        Me.GroupBox16.Location = New System.Drawing.Point(10, 228)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(643, 209)
        Me.GroupBox16.TabIndex = 6
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Navigation"
        '
        'dontreplacecmd
        '
        Me.dontreplacecmd.AutoSize = True
        Me.dontreplacecmd.Location = New System.Drawing.Point(10, 173)
        Me.dontreplacecmd.Margin = New System.Windows.Forms.Padding(2)
        Me.dontreplacecmd.Name = "dontreplacecmd"
        Me.dontreplacecmd.Size = New System.Drawing.Size(453, 19)
        Me.dontreplacecmd.TabIndex = 7
        Me.dontreplacecmd.Text = "Don't Replace Command Prompt With Windows PowerShell On The WinX Menu "
        Me.ToolTip12.SetToolTip(Me.dontreplacecmd, "It control whether to show CMD or Windows PowerShell in WinX menu.")
        Me.dontreplacecmd.UseVisualStyleBackColor = True
        '
        'showcharms
        '
        Me.showcharms.AutoSize = True
        Me.showcharms.Location = New System.Drawing.Point(10, 23)
        Me.showcharms.Margin = New System.Windows.Forms.Padding(2)
        Me.showcharms.Name = "showcharms"
        Me.showcharms.Size = New System.Drawing.Size(320, 19)
        Me.showcharms.TabIndex = 6
        Me.showcharms.Text = "When I Point To Upper-Right Corner, Show The Charms"
        Me.ToolTip12.SetToolTip(Me.showcharms, "It will help controlling charms bar from upper-right corner.")
        Me.showcharms.UseVisualStyleBackColor = True
        '
        'showdesktopback
        '
        Me.showdesktopback.AutoSize = True
        Me.showdesktopback.Location = New System.Drawing.Point(10, 148)
        Me.showdesktopback.Margin = New System.Windows.Forms.Padding(2)
        Me.showdesktopback.Name = "showdesktopback"
        Me.showdesktopback.Size = New System.Drawing.Size(316, 19)
        Me.showdesktopback.TabIndex = 8
        Me.showdesktopback.Text = "Show Desktop Background As Start Screen Background"
        Me.ToolTip12.SetToolTip(Me.showdesktopback, "Start Screen's background image will be the same as desktop background image.")
        Me.showdesktopback.UseVisualStyleBackColor = True
        '
        'switchbtwrecentapps
        '
        Me.switchbtwrecentapps.AutoSize = True
        Me.switchbtwrecentapps.Location = New System.Drawing.Point(10, 48)
        Me.switchbtwrecentapps.Margin = New System.Windows.Forms.Padding(2)
        Me.switchbtwrecentapps.Name = "switchbtwrecentapps"
        Me.switchbtwrecentapps.Size = New System.Drawing.Size(369, 19)
        Me.switchbtwrecentapps.TabIndex = 5
        Me.switchbtwrecentapps.Text = "When I Click Upper-Left Corner, Switch Between My Recent Apps"
        Me.ToolTip12.SetToolTip(Me.switchbtwrecentapps, "It will help controlling switching between recent apps.")
        Me.switchbtwrecentapps.UseVisualStyleBackColor = True
        '
        'listdesktopapps
        '
        Me.listdesktopapps.AutoSize = True
        Me.listdesktopapps.Location = New System.Drawing.Point(10, 123)
        Me.listdesktopapps.Margin = New System.Windows.Forms.Padding(2)
        Me.listdesktopapps.Name = "listdesktopapps"
        Me.listdesktopapps.Size = New System.Drawing.Size(398, 19)
        Me.listdesktopapps.TabIndex = 9
        Me.listdesktopapps.Text = "List Desktop Apps First In The Apps View When It's Sorted by Category "
        Me.ToolTip12.SetToolTip(Me.listdesktopapps, "Whenever ""All Apps"" page is opened, desktop apps will be listed first.")
        Me.listdesktopapps.UseVisualStyleBackColor = True
        '
        'gotodesktopinstead
        '
        Me.gotodesktopinstead.AutoSize = True
        Me.gotodesktopinstead.Location = New System.Drawing.Point(10, 73)
        Me.gotodesktopinstead.Margin = New System.Windows.Forms.Padding(2)
        Me.gotodesktopinstead.Name = "gotodesktopinstead"
        Me.gotodesktopinstead.Size = New System.Drawing.Size(290, 19)
        Me.gotodesktopinstead.TabIndex = 11
        Me.gotodesktopinstead.Text = "Go To The Desktop Instead Of Start When I Sign In"
        Me.ToolTip12.SetToolTip(Me.gotodesktopinstead, "This option will help to directly boot to desktop instead of Start Screen.")
        Me.gotodesktopinstead.UseVisualStyleBackColor = True
        '
        'showtheapps
        '
        Me.showtheapps.AutoSize = True
        Me.showtheapps.Location = New System.Drawing.Point(10, 98)
        Me.showtheapps.Margin = New System.Windows.Forms.Padding(2)
        Me.showtheapps.Name = "showtheapps"
        Me.showtheapps.Size = New System.Drawing.Size(315, 19)
        Me.showtheapps.TabIndex = 10
        Me.showtheapps.Text = "Show The Apps View Automatically When I Go To Start"
        Me.ToolTip12.SetToolTip(Me.showtheapps, "After using this option, whenever you will open start screen, ""All Apps"" screen w" & _
        "ill be opened.")
        Me.showtheapps.UseVisualStyleBackColor = True
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.textuserpicture)
        Me.GroupBox17.Controls.Add(Me.textusernameslide)
        Me.GroupBox17.Controls.Add(Me.textrighttoleft)
        Me.GroupBox17.Controls.Add(Me.textlefttoright)
        Me.GroupBox17.Controls.Add(Me.userpictureslide)
        Me.GroupBox17.Controls.Add(Me.usernameslide)
        Me.GroupBox17.Controls.Add(Me.righttoleft)
        Me.GroupBox17.Controls.Add(Me.lefttoright)
        Me.GroupBox17.Controls.Add(Me.playstartanimation)
        Me.GroupBox17.Controls.Add(Me.Label38)
        Me.GroupBox17.Controls.Add(Me.Label37)
        Me.GroupBox17.Controls.Add(Me.Label36)
        Me.GroupBox17.Controls.Add(Me.Label33)
        Me.GroupBox17.Location = New System.Drawing.Point(10, 5)
        Me.GroupBox17.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox17.Size = New System.Drawing.Size(643, 215)
        Me.GroupBox17.TabIndex = 5
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Start Screen Animation"
        '
        'textuserpicture
        '
        Me.textuserpicture.Location = New System.Drawing.Point(581, 168)
        Me.textuserpicture.Name = "textuserpicture"
        Me.textuserpicture.Size = New System.Drawing.Size(48, 23)
        Me.textuserpicture.TabIndex = 2
        '
        'textusernameslide
        '
        Me.textusernameslide.Location = New System.Drawing.Point(581, 130)
        Me.textusernameslide.Name = "textusernameslide"
        Me.textusernameslide.Size = New System.Drawing.Size(48, 23)
        Me.textusernameslide.TabIndex = 2
        '
        'textrighttoleft
        '
        Me.textrighttoleft.Location = New System.Drawing.Point(581, 91)
        Me.textrighttoleft.Name = "textrighttoleft"
        Me.textrighttoleft.Size = New System.Drawing.Size(48, 23)
        Me.textrighttoleft.TabIndex = 2
        '
        'textlefttoright
        '
        Me.textlefttoright.Location = New System.Drawing.Point(581, 53)
        Me.textlefttoright.Name = "textlefttoright"
        Me.textlefttoright.Size = New System.Drawing.Size(48, 23)
        Me.textlefttoright.TabIndex = 2
        '
        'userpictureslide
        '
        Me.userpictureslide.AutoSize = False
        Me.userpictureslide.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.userpictureslide.Location = New System.Drawing.Point(264, 173)
        Me.userpictureslide.Margin = New System.Windows.Forms.Padding(2)
        Me.userpictureslide.Maximum = 5000
        Me.userpictureslide.Name = "userpictureslide"
        Me.userpictureslide.Size = New System.Drawing.Size(303, 28)
        Me.userpictureslide.TabIndex = 1
        Me.userpictureslide.TickFrequency = 5
        Me.userpictureslide.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'usernameslide
        '
        Me.usernameslide.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.usernameslide.Location = New System.Drawing.Point(264, 134)
        Me.usernameslide.Margin = New System.Windows.Forms.Padding(2)
        Me.usernameslide.Maximum = 5000
        Me.usernameslide.Name = "usernameslide"
        Me.usernameslide.Size = New System.Drawing.Size(303, 45)
        Me.usernameslide.TabIndex = 1
        Me.usernameslide.TickFrequency = 5
        Me.usernameslide.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'righttoleft
        '
        Me.righttoleft.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.righttoleft.Location = New System.Drawing.Point(264, 94)
        Me.righttoleft.Margin = New System.Windows.Forms.Padding(2)
        Me.righttoleft.Maximum = 5000
        Me.righttoleft.Name = "righttoleft"
        Me.righttoleft.Size = New System.Drawing.Size(303, 45)
        Me.righttoleft.TabIndex = 1
        Me.righttoleft.TickFrequency = 5
        Me.righttoleft.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'lefttoright
        '
        Me.lefttoright.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lefttoright.Location = New System.Drawing.Point(264, 56)
        Me.lefttoright.Margin = New System.Windows.Forms.Padding(2)
        Me.lefttoright.Maximum = 5000
        Me.lefttoright.Name = "lefttoright"
        Me.lefttoright.Size = New System.Drawing.Size(303, 45)
        Me.lefttoright.TabIndex = 1
        Me.lefttoright.TickFrequency = 5
        Me.lefttoright.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'playstartanimation
        '
        Me.playstartanimation.AutoSize = True
        Me.playstartanimation.Location = New System.Drawing.Point(10, 24)
        Me.playstartanimation.Margin = New System.Windows.Forms.Padding(2)
        Me.playstartanimation.Name = "playstartanimation"
        Me.playstartanimation.Size = New System.Drawing.Size(467, 19)
        Me.playstartanimation.TabIndex = 0
        Me.playstartanimation.Text = "Play Start Screen Animations On Logon As Well As Every Time Start Screen Is Shown"
        Me.ToolTip12.SetToolTip(Me.playstartanimation, resources.GetString("playstartanimation.ToolTip"))
        Me.playstartanimation.UseVisualStyleBackColor = True
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(6, 171)
        Me.Label38.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(192, 15)
        Me.Label38.TabIndex = 0
        Me.Label38.Text = "User Picture Slide Animation Offset"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(6, 131)
        Me.Label37.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(182, 15)
        Me.Label37.TabIndex = 0
        Me.Label37.Text = "Username Slide Animation Offset"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(6, 93)
        Me.Label36.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(191, 15)
        Me.Label36.TabIndex = 0
        Me.Label36.Text = "Right To Left Tile Animation Offset"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(6, 56)
        Me.Label33.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(191, 15)
        Me.Label33.TabIndex = 0
        Me.Label33.Text = "Left To Right Tile Animation Offset"
        '
        'About
        '
        Me.About.Controls.Add(Me.LinkLabel5)
        Me.About.Controls.Add(Me.LinkLabel4)
        Me.About.Controls.Add(Me.LinkLabel3)
        Me.About.Controls.Add(Me.LinkLabel6)
        Me.About.Controls.Add(Me.LinkLabel2)
        Me.About.Controls.Add(Me.LinkLabel1)
        Me.About.Controls.Add(Me.Label47)
        Me.About.Controls.Add(Me.Label48)
        Me.About.Controls.Add(Me.Label43)
        Me.About.Controls.Add(Me.Label42)
        Me.About.Controls.Add(Me.Label29)
        Me.About.Controls.Add(Me.Label28)
        Me.About.Controls.Add(Me.Label10)
        Me.About.Controls.Add(Me.RichTextBox2)
        Me.About.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.About.Location = New System.Drawing.Point(4, 24)
        Me.About.Margin = New System.Windows.Forms.Padding(2)
        Me.About.Name = "About"
        Me.About.Size = New System.Drawing.Size(669, 487)
        Me.About.TabIndex = 14
        Me.About.Text = "About"
        Me.About.UseVisualStyleBackColor = True
        '
        'LinkLabel5
        '
        Me.LinkLabel5.AutoSize = True
        Me.LinkLabel5.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel5.Location = New System.Drawing.Point(506, 448)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.Size = New System.Drawing.Size(77, 15)
        Me.LinkLabel5.TabIndex = 3
        Me.LinkLabel5.TabStop = True
        Me.LinkLabel5.Text = "Report A Bug"
        '
        'LinkLabel4
        '
        Me.LinkLabel4.AutoSize = True
        Me.LinkLabel4.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel4.Location = New System.Drawing.Point(380, 448)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(106, 15)
        Me.LinkLabel4.TabIndex = 3
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Text = "Check For Updates"
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel3.Location = New System.Drawing.Point(223, 448)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(135, 15)
        Me.LinkLabel3.TabIndex = 3
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "Support @ SELREFEN Forums"
        '
        'LinkLabel6
        '
        Me.LinkLabel6.AutoSize = True
        Me.LinkLabel6.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel6.Location = New System.Drawing.Point(141, 448)
        Me.LinkLabel6.Name = "LinkLabel6"
        Me.LinkLabel6.Size = New System.Drawing.Size(69, 15)
        Me.LinkLabel6.TabIndex = 3
        Me.LinkLabel6.TabStop = True
        Me.LinkLabel6.Text = "Home Page"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel2.Location = New System.Drawing.Point(85, 418)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(68, 15)
        Me.LinkLabel2.TabIndex = 3
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Cyratra Prinevex"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel1.Location = New System.Drawing.Point(85, 388)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(107, 15)
        Me.LinkLabel1.TabIndex = 3
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Contoso Labs"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(491, 448)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(10, 15)
        Me.Label47.TabIndex = 2
        Me.Label47.Text = "|"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(212, 448)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(10, 15)
        Me.Label48.TabIndex = 2
        Me.Label48.Text = "|"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(366, 448)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(10, 15)
        Me.Label43.TabIndex = 2
        Me.Label43.Text = "|"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(17, 448)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(118, 15)
        Me.Label42.TabIndex = 2
        Me.Label42.Text = "Feedback && Support:"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(17, 418)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(47, 15)
        Me.Label29.TabIndex = 2
        Me.Label29.Text = "Author:"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(17, 388)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(59, 15)
        Me.Label28.TabIndex = 2
        Me.Label28.Text = "Publisher:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.Label10.Location = New System.Drawing.Point(13, 11)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(249, 21)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "Ultimate Windows Tweaker 3.0.0.0"
        '
        'RichTextBox2
        '
        Me.RichTextBox2.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.RichTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RichTextBox2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.RichTextBox2.Location = New System.Drawing.Point(15, 44)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.ReadOnly = True
        Me.RichTextBox2.Size = New System.Drawing.Size(639, 329)
        Me.RichTextBox2.TabIndex = 0
        Me.RichTextBox2.Text = resources.GetString("RichTextBox2.Text")
        '
        'additionmetro
        '
        Me.additionmetro.Controls.Add(Me.GroupBox18)
        Me.additionmetro.Controls.Add(Me.GroupBox15)
        Me.additionmetro.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.additionmetro.Location = New System.Drawing.Point(4, 24)
        Me.additionmetro.Margin = New System.Windows.Forms.Padding(2)
        Me.additionmetro.Name = "additionmetro"
        Me.additionmetro.Size = New System.Drawing.Size(669, 487)
        Me.additionmetro.TabIndex = 16
        Me.additionmetro.Text = "Additional"
        Me.additionmetro.UseVisualStyleBackColor = True
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.clearrecentlistitems)
        Me.GroupBox18.Controls.Add(Me.Label46)
        Me.GroupBox18.Controls.Add(Me.Label45)
        Me.GroupBox18.Controls.Add(Me.enablefirstsignin)
        Me.GroupBox18.Controls.Add(Me.disablehibernate)
        Me.GroupBox18.Controls.Add(Me.disablepasswordreveal)
        Me.GroupBox18.Controls.Add(Me.turnonsmartscreenfilterstore)
        Me.GroupBox18.Controls.Add(Me.disablechangingstart)
        Me.GroupBox18.Controls.Add(Me.enabletilelock)
        Me.GroupBox18.Controls.Add(Me.disablelookfor)
        Me.GroupBox18.Controls.Add(Me.disabletoastnotify)
        Me.GroupBox18.Controls.Add(Me.disableyouhavenew)
        Me.GroupBox18.Controls.Add(Me.notificationsdisplay)
        Me.GroupBox18.Location = New System.Drawing.Point(11, 182)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(648, 288)
        Me.GroupBox18.TabIndex = 7
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Miscellaneous"
        '
        'clearrecentlistitems
        '
        Me.clearrecentlistitems.Location = New System.Drawing.Point(341, 176)
        Me.clearrecentlistitems.Name = "clearrecentlistitems"
        Me.clearrecentlistitems.Size = New System.Drawing.Size(288, 30)
        Me.clearrecentlistitems.TabIndex = 6
        Me.clearrecentlistitems.Text = "Clear ""Recent"" List Items Present In PC Settings"
        Me.clearrecentlistitems.UseVisualStyleBackColor = True
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(578, 145)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(47, 15)
        Me.Label46.TabIndex = 9
        Me.Label46.Text = "Label46"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(17, 145)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(165, 15)
        Me.Label45.TabIndex = 7
        Me.Label45.Text = "Set Notifications Display Time"
        '
        'enablefirstsignin
        '
        Me.enablefirstsignin.AutoSize = True
        Me.enablefirstsignin.Location = New System.Drawing.Point(11, 27)
        Me.enablefirstsignin.Margin = New System.Windows.Forms.Padding(2)
        Me.enablefirstsignin.Name = "enablefirstsignin"
        Me.enablefirstsignin.Size = New System.Drawing.Size(376, 19)
        Me.enablefirstsignin.TabIndex = 4
        Me.enablefirstsignin.Text = "Enable First Sign-In Animation When New User Account Is Created"
        Me.ToolTip12.SetToolTip(Me.enablefirstsignin, "Use this to enable or disable the first sign in animation of every new user accou" & _
        "nt like Hi! Just A Moment! etc,")
        Me.enablefirstsignin.UseVisualStyleBackColor = True
        '
        'disablehibernate
        '
        Me.disablehibernate.AutoSize = True
        Me.disablehibernate.Location = New System.Drawing.Point(11, 53)
        Me.disablehibernate.Margin = New System.Windows.Forms.Padding(2)
        Me.disablehibernate.Name = "disablehibernate"
        Me.disablehibernate.Size = New System.Drawing.Size(164, 19)
        Me.disablehibernate.TabIndex = 5
        Me.disablehibernate.Text = "Disable Hibernate Feature "
        Me.ToolTip12.SetToolTip(Me.disablehibernate, "It will simply disable Hibernation.")
        Me.disablehibernate.UseVisualStyleBackColor = True
        '
        'disablepasswordreveal
        '
        Me.disablepasswordreveal.AutoSize = True
        Me.disablepasswordreveal.Location = New System.Drawing.Point(11, 257)
        Me.disablepasswordreveal.Margin = New System.Windows.Forms.Padding(2)
        Me.disablepasswordreveal.Name = "disablepasswordreveal"
        Me.disablepasswordreveal.Size = New System.Drawing.Size(193, 19)
        Me.disablepasswordreveal.TabIndex = 2
        Me.disablepasswordreveal.Text = "Disable Password Reveal Button"
        Me.ToolTip12.SetToolTip(Me.disablepasswordreveal, "Password Reveal is a button which appear on login screen when you're typing the p" & _
        "assword. It helps in seeing the actually written password than dots.")
        Me.disablepasswordreveal.UseVisualStyleBackColor = True
        '
        'turnonsmartscreenfilterstore
        '
        Me.turnonsmartscreenfilterstore.AutoSize = True
        Me.turnonsmartscreenfilterstore.Location = New System.Drawing.Point(341, 257)
        Me.turnonsmartscreenfilterstore.Margin = New System.Windows.Forms.Padding(2)
        Me.turnonsmartscreenfilterstore.Name = "turnonsmartscreenfilterstore"
        Me.turnonsmartscreenfilterstore.Size = New System.Drawing.Size(300, 19)
        Me.turnonsmartscreenfilterstore.TabIndex = 2
        Me.turnonsmartscreenfilterstore.Text = "Turn On SmartScreen Filter For Windows Store Apps"
        Me.ToolTip12.SetToolTip(Me.turnonsmartscreenfilterstore, "Smartscreen filter for Windows Store apps will be used to scan the app for any vi" & _
        "ruses or malwares.")
        Me.turnonsmartscreenfilterstore.UseVisualStyleBackColor = True
        '
        'disablechangingstart
        '
        Me.disablechangingstart.AutoSize = True
        Me.disablechangingstart.Location = New System.Drawing.Point(11, 232)
        Me.disablechangingstart.Margin = New System.Windows.Forms.Padding(2)
        Me.disablechangingstart.Name = "disablechangingstart"
        Me.disablechangingstart.Size = New System.Drawing.Size(251, 19)
        Me.disablechangingstart.TabIndex = 2
        Me.disablechangingstart.Text = "Disable Changing Start Screen Background"
        Me.ToolTip12.SetToolTip(Me.disablechangingstart, "It will restrict changing Start Screen Background Image")
        Me.disablechangingstart.UseVisualStyleBackColor = True
        '
        'enabletilelock
        '
        Me.enabletilelock.AutoSize = True
        Me.enabletilelock.Location = New System.Drawing.Point(11, 207)
        Me.enabletilelock.Margin = New System.Windows.Forms.Padding(2)
        Me.enabletilelock.Name = "enabletilelock"
        Me.enabletilelock.Size = New System.Drawing.Size(325, 19)
        Me.enabletilelock.TabIndex = 2
        Me.enabletilelock.Text = "Lock Start Screen Tiles So That They Can't Be Rearranged"
        Me.ToolTip12.SetToolTip(Me.enabletilelock, "It will lock start screen tiles so that they can't be rearranged.")
        Me.enabletilelock.UseVisualStyleBackColor = True
        '
        'disablelookfor
        '
        Me.disablelookfor.AutoSize = True
        Me.disablelookfor.Location = New System.Drawing.Point(11, 79)
        Me.disablelookfor.Margin = New System.Windows.Forms.Padding(2)
        Me.disablelookfor.Name = "disablelookfor"
        Me.disablelookfor.Size = New System.Drawing.Size(417, 19)
        Me.disablelookfor.TabIndex = 2
        Me.disablelookfor.Text = "Disable ""Look for an app in the Store"" When Unknown File Type Is Opened"
        Me.ToolTip12.SetToolTip(Me.disablelookfor, "When you open a file of unknown type, you're greeted with a no. of suggestions be" & _
        "low which there is ""Look for an app in the Store"". This option will remove that.")
        Me.disablelookfor.UseVisualStyleBackColor = True
        '
        'disabletoastnotify
        '
        Me.disabletoastnotify.AutoSize = True
        Me.disabletoastnotify.Location = New System.Drawing.Point(11, 182)
        Me.disabletoastnotify.Margin = New System.Windows.Forms.Padding(2)
        Me.disabletoastnotify.Name = "disabletoastnotify"
        Me.disabletoastnotify.Size = New System.Drawing.Size(167, 19)
        Me.disabletoastnotify.TabIndex = 2
        Me.disabletoastnotify.Text = "Disable Toast Notifications"
        Me.ToolTip12.SetToolTip(Me.disabletoastnotify, "Toast Notifications is a new feature of Windows 8 which shows notifications from " & _
        "Modern apps. This tweak will do the same as its name.")
        Me.disabletoastnotify.UseVisualStyleBackColor = True
        '
        'disableyouhavenew
        '
        Me.disableyouhavenew.AutoSize = True
        Me.disableyouhavenew.Location = New System.Drawing.Point(11, 105)
        Me.disableyouhavenew.Margin = New System.Windows.Forms.Padding(2)
        Me.disableyouhavenew.Name = "disableyouhavenew"
        Me.disableyouhavenew.Size = New System.Drawing.Size(402, 19)
        Me.disableyouhavenew.TabIndex = 2
        Me.disableyouhavenew.Text = "Disable ""You have new apps that can open this type of file"" Notification"
        Me.ToolTip12.SetToolTip(Me.disableyouhavenew, "Toast Notifications is a new feature of Windows 8 which shows notifications from " & _
        "Modern apps. This tweak will do the same as its name.")
        Me.disableyouhavenew.UseVisualStyleBackColor = True
        '
        'notificationsdisplay
        '
        Me.notificationsdisplay.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.notificationsdisplay.Location = New System.Drawing.Point(201, 143)
        Me.notificationsdisplay.Maximum = 300
        Me.notificationsdisplay.Minimum = 5
        Me.notificationsdisplay.Name = "notificationsdisplay"
        Me.notificationsdisplay.Size = New System.Drawing.Size(360, 45)
        Me.notificationsdisplay.TabIndex = 8
        Me.notificationsdisplay.TickStyle = System.Windows.Forms.TickStyle.None
        Me.notificationsdisplay.Value = 5
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.disablechanginglockscreenim)
        Me.GroupBox15.Controls.Add(Me.slideshowdura)
        Me.GroupBox15.Controls.Add(Me.disablelockscr)
        Me.GroupBox15.Controls.Add(Me.Label31)
        Me.GroupBox15.Controls.Add(Me.enableuserswitching)
        Me.GroupBox15.Controls.Add(Me.Label32)
        Me.GroupBox15.Controls.Add(Me.Label30)
        Me.GroupBox15.Controls.Add(Me.usethosepicswhich)
        Me.GroupBox15.Controls.Add(Me.sevenonbattery)
        Me.GroupBox15.Controls.Add(Me.enableslideshow)
        Me.GroupBox15.Location = New System.Drawing.Point(11, 6)
        Me.GroupBox15.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox15.Size = New System.Drawing.Size(648, 169)
        Me.GroupBox15.TabIndex = 5
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Lock Screen"
        '
        'disablechanginglockscreenim
        '
        Me.disablechanginglockscreenim.AutoSize = True
        Me.disablechanginglockscreenim.Location = New System.Drawing.Point(11, 50)
        Me.disablechanginglockscreenim.Margin = New System.Windows.Forms.Padding(2)
        Me.disablechanginglockscreenim.Name = "disablechanginglockscreenim"
        Me.disablechanginglockscreenim.Size = New System.Drawing.Size(221, 19)
        Me.disablechanginglockscreenim.TabIndex = 0
        Me.disablechanginglockscreenim.Text = "Disable Changing Lock Screen Image"
        Me.ToolTip12.SetToolTip(Me.disablechanginglockscreenim, "This option will restrict others from chaning lock screen image through PC Settin" & _
        "gs.")
        Me.disablechanginglockscreenim.UseVisualStyleBackColor = True
        '
        'slideshowdura
        '
        Me.slideshowdura.Location = New System.Drawing.Point(482, 104)
        Me.slideshowdura.Margin = New System.Windows.Forms.Padding(2)
        Me.slideshowdura.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.slideshowdura.Name = "slideshowdura"
        Me.slideshowdura.Size = New System.Drawing.Size(39, 23)
        Me.slideshowdura.TabIndex = 2
        Me.slideshowdura.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'disablelockscr
        '
        Me.disablelockscr.AutoSize = True
        Me.disablelockscr.Location = New System.Drawing.Point(11, 24)
        Me.disablelockscr.Margin = New System.Windows.Forms.Padding(2)
        Me.disablelockscr.Name = "disablelockscr"
        Me.disablelockscr.Size = New System.Drawing.Size(130, 19)
        Me.disablelockscr.TabIndex = 0
        Me.disablelockscr.Text = "Disable Lock Screen"
        Me.ToolTip12.SetToolTip(Me.disablelockscr, "It will simply disable Lock Screen presented at the start of Windows 8.1")
        Me.disablelockscr.UseVisualStyleBackColor = True
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Segoe UI Semilight", 9.25!)
        Me.Label31.Location = New System.Drawing.Point(526, 112)
        Me.Label31.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(52, 17)
        Me.Label31.TabIndex = 1
        Me.Label31.Text = "minutes"
        '
        'enableuserswitching
        '
        Me.enableuserswitching.Location = New System.Drawing.Point(11, 75)
        Me.enableuserswitching.Margin = New System.Windows.Forms.Padding(2)
        Me.enableuserswitching.Name = "enableuserswitching"
        Me.enableuserswitching.Size = New System.Drawing.Size(315, 39)
        Me.enableuserswitching.TabIndex = 3
        Me.enableuserswitching.Text = "Enable User Switching So That User List Appears On Logon"
        Me.ToolTip12.SetToolTip(Me.enableuserswitching, "It will make users list appear to choose on logon.")
        Me.enableuserswitching.UseVisualStyleBackColor = True
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Segoe UI Semilight", 9.25!)
        Me.Label32.Location = New System.Drawing.Point(347, 137)
        Me.Label32.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(275, 17)
        Me.Label32.TabIndex = 1
        Me.Label32.Text = "(Set to 0 if you want to let slideshow always on)"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(347, 107)
        Me.Label30.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(112, 15)
        Me.Label30.TabIndex = 1
        Me.Label30.Text = "Slideshow Duration:"
        '
        'usethosepicswhich
        '
        Me.usethosepicswhich.AutoSize = True
        Me.usethosepicswhich.Location = New System.Drawing.Point(350, 75)
        Me.usethosepicswhich.Margin = New System.Windows.Forms.Padding(2)
        Me.usethosepicswhich.Name = "usethosepicswhich"
        Me.usethosepicswhich.Size = New System.Drawing.Size(265, 19)
        Me.usethosepicswhich.TabIndex = 0
        Me.usethosepicswhich.Text = "Use Those Pictures Which Fits Best On Screen"
        Me.ToolTip12.SetToolTip(Me.usethosepicswhich, "This option will select the best pictures for slideshow to be shown.")
        Me.usethosepicswhich.UseVisualStyleBackColor = True
        '
        'sevenonbattery
        '
        Me.sevenonbattery.AutoSize = True
        Me.sevenonbattery.Location = New System.Drawing.Point(350, 50)
        Me.sevenonbattery.Margin = New System.Windows.Forms.Padding(2)
        Me.sevenonbattery.Name = "sevenonbattery"
        Me.sevenonbattery.Size = New System.Drawing.Size(204, 19)
        Me.sevenonbattery.TabIndex = 0
        Me.sevenonbattery.Text = "Enable Slideshow Even On Battery"
        Me.ToolTip12.SetToolTip(Me.sevenonbattery, "This option will let slideshow run even when your laptop is not on charging.")
        Me.sevenonbattery.UseVisualStyleBackColor = True
        '
        'enableslideshow
        '
        Me.enableslideshow.AutoSize = True
        Me.enableslideshow.Location = New System.Drawing.Point(350, 24)
        Me.enableslideshow.Margin = New System.Windows.Forms.Padding(2)
        Me.enableslideshow.Name = "enableslideshow"
        Me.enableslideshow.Size = New System.Drawing.Size(117, 19)
        Me.enableslideshow.TabIndex = 0
        Me.enableslideshow.Text = "Enable Slideshow"
        Me.ToolTip12.SetToolTip(Me.enableslideshow, "It will enable Slideshow of pictures given in PC Settings on Lock Screen.")
        Me.enableslideshow.UseVisualStyleBackColor = True
        '
        'ie
        '
        Me.ie.Controls.Add(Me.GroupBox14)
        Me.ie.Controls.Add(Me.GroupBox8)
        Me.ie.Controls.Add(Me.GroupBox3)
        Me.ie.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ie.Location = New System.Drawing.Point(4, 24)
        Me.ie.Margin = New System.Windows.Forms.Padding(2)
        Me.ie.Name = "ie"
        Me.ie.Size = New System.Drawing.Size(669, 487)
        Me.ie.TabIndex = 17
        Me.ie.Text = "Internet Explorer"
        Me.ie.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.enablesmartscreen)
        Me.GroupBox14.Controls.Add(Me.enabledom)
        Me.GroupBox14.Controls.Add(Me.usesoftwarerendering)
        Me.GroupBox14.Controls.Add(Me.showhttpserror)
        Me.GroupBox14.Controls.Add(Me.disablescriptdebug)
        Me.GroupBox14.Controls.Add(Me.enablethirdparty)
        Me.GroupBox14.Controls.Add(Me.disableactivescripting)
        Me.GroupBox14.Controls.Add(Me.disablescriptingofjava)
        Me.GroupBox14.Location = New System.Drawing.Point(8, 332)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(651, 133)
        Me.GroupBox14.TabIndex = 15
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Advanced"
        '
        'enablesmartscreen
        '
        Me.enablesmartscreen.AutoSize = True
        Me.enablesmartscreen.Location = New System.Drawing.Point(402, 101)
        Me.enablesmartscreen.Margin = New System.Windows.Forms.Padding(2)
        Me.enablesmartscreen.Name = "enablesmartscreen"
        Me.enablesmartscreen.Size = New System.Drawing.Size(159, 19)
        Me.enablesmartscreen.TabIndex = 10
        Me.enablesmartscreen.Text = "Enable SmartScreen Filter"
        Me.ToolTip12.SetToolTip(Me.enablesmartscreen, "This filter will restrict most of the viruses and malwares from coming to your Win" & _
        "dows.")
        Me.enablesmartscreen.UseVisualStyleBackColor = True
        '
        'enabledom
        '
        Me.enabledom.AutoSize = True
        Me.enabledom.Location = New System.Drawing.Point(402, 75)
        Me.enabledom.Margin = New System.Windows.Forms.Padding(2)
        Me.enabledom.Name = "enabledom"
        Me.enabledom.Size = New System.Drawing.Size(135, 19)
        Me.enabledom.TabIndex = 10
        Me.enabledom.Text = "Enable DOM Storage"
        Me.ToolTip12.SetToolTip(Me.enabledom, "It is a web application software method and protocols used for storing data in a " & _
        "web browser.")
        Me.enabledom.UseVisualStyleBackColor = True
        '
        'usesoftwarerendering
        '
        Me.usesoftwarerendering.AutoSize = True
        Me.usesoftwarerendering.Location = New System.Drawing.Point(12, 75)
        Me.usesoftwarerendering.Margin = New System.Windows.Forms.Padding(2)
        Me.usesoftwarerendering.Name = "usesoftwarerendering"
        Me.usesoftwarerendering.Size = New System.Drawing.Size(291, 19)
        Me.usesoftwarerendering.TabIndex = 10
        Me.usesoftwarerendering.Text = "Use Software Rendering Instead Of GPU Rendering"
        Me.ToolTip12.SetToolTip(Me.usesoftwarerendering, "This option allow either Software or GPU Rendering for graphics." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.usesoftwarerendering.UseVisualStyleBackColor = True
        '
        'showhttpserror
        '
        Me.showhttpserror.AutoSize = True
        Me.showhttpserror.Location = New System.Drawing.Point(402, 23)
        Me.showhttpserror.Margin = New System.Windows.Forms.Padding(2)
        Me.showhttpserror.Name = "showhttpserror"
        Me.showhttpserror.Size = New System.Drawing.Size(127, 19)
        Me.showhttpserror.TabIndex = 10
        Me.showhttpserror.Text = "Show HTTPS Errors"
        Me.ToolTip12.SetToolTip(Me.showhttpserror, "IE will show HTTPS errors if occured when this option is chosen.")
        Me.showhttpserror.UseVisualStyleBackColor = True
        '
        'disablescriptdebug
        '
        Me.disablescriptdebug.AutoSize = True
        Me.disablescriptdebug.Location = New System.Drawing.Point(402, 49)
        Me.disablescriptdebug.Margin = New System.Windows.Forms.Padding(2)
        Me.disablescriptdebug.Name = "disablescriptdebug"
        Me.disablescriptdebug.Size = New System.Drawing.Size(159, 19)
        Me.disablescriptdebug.TabIndex = 10
        Me.disablescriptdebug.Text = "Disable Script Debugging"
        Me.ToolTip12.SetToolTip(Me.disablescriptdebug, "This allows to stop run-time errors when errors on websites occur.")
        Me.disablescriptdebug.UseVisualStyleBackColor = True
        '
        'enablethirdparty
        '
        Me.enablethirdparty.AutoSize = True
        Me.enablethirdparty.Location = New System.Drawing.Point(12, 101)
        Me.enablethirdparty.Margin = New System.Windows.Forms.Padding(2)
        Me.enablethirdparty.Name = "enablethirdparty"
        Me.enablethirdparty.Size = New System.Drawing.Size(227, 19)
        Me.enablethirdparty.TabIndex = 10
        Me.enablethirdparty.Text = "Enable Third-Party Browser Extensions"
        Me.ToolTip12.SetToolTip(Me.enablethirdparty, "Control if third-party extensions can be installed.")
        Me.enablethirdparty.UseVisualStyleBackColor = True
        '
        'disableactivescripting
        '
        Me.disableactivescripting.AutoSize = True
        Me.disableactivescripting.Location = New System.Drawing.Point(12, 23)
        Me.disableactivescripting.Margin = New System.Windows.Forms.Padding(2)
        Me.disableactivescripting.Name = "disableactivescripting"
        Me.disableactivescripting.Size = New System.Drawing.Size(242, 19)
        Me.disableactivescripting.TabIndex = 12
        Me.disableactivescripting.Text = "Disable Active Scripting for Internet Zone"
        Me.ToolTip12.SetToolTip(Me.disableactivescripting, "Active Scripting is the technology used in Windows to implement component-based s" & _
        "cripting support and allows installation of additional scripting engines in the " & _
        "form of COM modules.")
        Me.disableactivescripting.UseVisualStyleBackColor = True
        '
        'disablescriptingofjava
        '
        Me.disablescriptingofjava.AutoSize = True
        Me.disablescriptingofjava.Location = New System.Drawing.Point(12, 49)
        Me.disablescriptingofjava.Margin = New System.Windows.Forms.Padding(2)
        Me.disablescriptingofjava.Name = "disablescriptingofjava"
        Me.disablescriptingofjava.Size = New System.Drawing.Size(288, 19)
        Me.disablescriptingofjava.TabIndex = 11
        Me.disablescriptingofjava.Text = "Disable Scripting of Java Applets for Internet Zone"
        Me.ToolTip12.SetToolTip(Me.disablescriptingofjava, "It will disable Javascript.")
        Me.disablescriptingofjava.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.showtabsbelowaddress)
        Me.GroupBox8.Controls.Add(Me.notifywhendownloadcompletes)
        Me.GroupBox8.Controls.Add(Me.speedupie)
        Me.GroupBox8.Controls.Add(Me.enablesomooth)
        Me.GroupBox8.Controls.Add(Me.enabledonottrac)
        Me.GroupBox8.Controls.Add(Me.enableautoim)
        Me.GroupBox8.Controls.Add(Me.allowrunningexec)
        Me.GroupBox8.Controls.Add(Me.checkexecsign)
        Me.GroupBox8.Controls.Add(Me.loadinfullscreen)
        Me.GroupBox8.Controls.Add(Me.warnonclosingmultiple)
        Me.GroupBox8.Controls.Add(Me.autohidetabbar)
        Me.GroupBox8.Controls.Add(Me.clearcacheon)
        Me.GroupBox8.Location = New System.Drawing.Point(8, 137)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(651, 190)
        Me.GroupBox8.TabIndex = 14
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Tabs and Misc."
        '
        'showtabsbelowaddress
        '
        Me.showtabsbelowaddress.AutoSize = True
        Me.showtabsbelowaddress.Location = New System.Drawing.Point(13, 23)
        Me.showtabsbelowaddress.Margin = New System.Windows.Forms.Padding(2)
        Me.showtabsbelowaddress.Name = "showtabsbelowaddress"
        Me.showtabsbelowaddress.Size = New System.Drawing.Size(183, 19)
        Me.showtabsbelowaddress.TabIndex = 6
        Me.showtabsbelowaddress.Text = "Show Tabs Below Address Bar"
        Me.ToolTip12.SetToolTip(Me.showtabsbelowaddress, "It will make tabs be shown below the address bar.")
        Me.showtabsbelowaddress.UseVisualStyleBackColor = True
        '
        'notifywhendownloadcompletes
        '
        Me.notifywhendownloadcompletes.AutoSize = True
        Me.notifywhendownloadcompletes.Location = New System.Drawing.Point(12, 50)
        Me.notifywhendownloadcompletes.Margin = New System.Windows.Forms.Padding(2)
        Me.notifywhendownloadcompletes.Name = "notifywhendownloadcompletes"
        Me.notifywhendownloadcompletes.Size = New System.Drawing.Size(210, 19)
        Me.notifywhendownloadcompletes.TabIndex = 8
        Me.notifywhendownloadcompletes.Text = "Notify When Download Completes"
        Me.ToolTip12.SetToolTip(Me.notifywhendownloadcompletes, "By using this, a notification will be shown when a download completes.")
        Me.notifywhendownloadcompletes.UseVisualStyleBackColor = True
        '
        'speedupie
        '
        Me.speedupie.AutoSize = True
        Me.speedupie.Location = New System.Drawing.Point(402, 80)
        Me.speedupie.Margin = New System.Windows.Forms.Padding(2)
        Me.speedupie.Name = "speedupie"
        Me.speedupie.Size = New System.Drawing.Size(231, 19)
        Me.speedupie.TabIndex = 5
        Me.speedupie.Text = "Allow Allocating Additional Bandwidth"
        Me.ToolTip12.SetToolTip(Me.speedupie, "This will allow allocating additional bandwidth and moderately improve your Inter" & _
        "net browsing speed.")
        Me.speedupie.UseVisualStyleBackColor = True
        '
        'enablesomooth
        '
        Me.enablesomooth.AutoSize = True
        Me.enablesomooth.Location = New System.Drawing.Point(402, 158)
        Me.enablesomooth.Margin = New System.Windows.Forms.Padding(2)
        Me.enablesomooth.Name = "enablesomooth"
        Me.enablesomooth.Size = New System.Drawing.Size(155, 19)
        Me.enablesomooth.TabIndex = 10
        Me.enablesomooth.Text = "Enable Smooth Scrolling"
        Me.ToolTip12.SetToolTip(Me.enablesomooth, "It makes scrolling smooth in IE to enhance user experience.")
        Me.enablesomooth.UseVisualStyleBackColor = True
        '
        'enabledonottrac
        '
        Me.enabledonottrac.AutoSize = True
        Me.enabledonottrac.Location = New System.Drawing.Point(402, 106)
        Me.enabledonottrac.Margin = New System.Windows.Forms.Padding(2)
        Me.enabledonottrac.Name = "enabledonottrac"
        Me.enabledonottrac.Size = New System.Drawing.Size(134, 19)
        Me.enabledonottrac.TabIndex = 10
        Me.enabledonottrac.Text = "Enable Do Not Track"
        Me.ToolTip12.SetToolTip(Me.enabledonottrac, "Do Not Track is a service which restricts websites from tracing your location.")
        Me.enabledonottrac.UseVisualStyleBackColor = True
        '
        'enableautoim
        '
        Me.enableautoim.AutoSize = True
        Me.enableautoim.Location = New System.Drawing.Point(402, 132)
        Me.enableautoim.Margin = New System.Windows.Forms.Padding(2)
        Me.enableautoim.Name = "enableautoim"
        Me.enableautoim.Size = New System.Drawing.Size(172, 19)
        Me.enableautoim.TabIndex = 10
        Me.enableautoim.Text = "Enable Auto Image Resizing"
        Me.ToolTip12.SetToolTip(Me.enableautoim, "Images will be automatically resized if it is checked.")
        Me.enableautoim.UseVisualStyleBackColor = True
        '
        'allowrunningexec
        '
        Me.allowrunningexec.AutoSize = True
        Me.allowrunningexec.Location = New System.Drawing.Point(13, 158)
        Me.allowrunningexec.Margin = New System.Windows.Forms.Padding(2)
        Me.allowrunningexec.Name = "allowrunningexec"
        Me.allowrunningexec.Size = New System.Drawing.Size(282, 19)
        Me.allowrunningexec.TabIndex = 10
        Me.allowrunningexec.Text = "Allow Running Executable With Invalid Signature"
        Me.ToolTip12.SetToolTip(Me.allowrunningexec, "This option will allow downloaded executable with invalid signature run.")
        Me.allowrunningexec.UseVisualStyleBackColor = True
        '
        'checkexecsign
        '
        Me.checkexecsign.AutoSize = True
        Me.checkexecsign.Location = New System.Drawing.Point(13, 131)
        Me.checkexecsign.Margin = New System.Windows.Forms.Padding(2)
        Me.checkexecsign.Name = "checkexecsign"
        Me.checkexecsign.Size = New System.Drawing.Size(255, 19)
    End Sub
End Class
