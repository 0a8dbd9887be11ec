Partial Class App1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(App1))
        Me.checkexecsign.TabIndex = 10
        Me.checkexecsign.Text = "Check Executable's Signature On Download"
        Me.ToolTip12.SetToolTip(Me.checkexecsign, "When an executable is downloaded in IE, it will be checked if it is signed or not" & _
        ".")
        Me.checkexecsign.UseVisualStyleBackColor = True
        '
        'loadinfullscreen
        '
        Me.loadinfullscreen.AutoSize = True
        Me.loadinfullscreen.Location = New System.Drawing.Point(13, 104)
        Me.loadinfullscreen.Margin = New System.Windows.Forms.Padding(2)
        Me.loadinfullscreen.Name = "loadinfullscreen"
        Me.loadinfullscreen.Size = New System.Drawing.Size(208, 19)
        Me.loadinfullscreen.TabIndex = 10
        Me.loadinfullscreen.Text = "Always Load IE In FullScreen Mode"
        Me.ToolTip12.SetToolTip(Me.loadinfullscreen, "From next startup, IE will load up in fullscreen mode.")
        Me.loadinfullscreen.UseVisualStyleBackColor = True
        '
        'warnonclosingmultiple
        '
        Me.warnonclosingmultiple.AutoSize = True
        Me.warnonclosingmultiple.Location = New System.Drawing.Point(402, 53)
        Me.warnonclosingmultiple.Margin = New System.Windows.Forms.Padding(2)
        Me.warnonclosingmultiple.Name = "warnonclosingmultiple"
        Me.warnonclosingmultiple.Size = New System.Drawing.Size(191, 19)
        Me.warnonclosingmultiple.TabIndex = 4
        Me.warnonclosingmultiple.Text = "Warn On Closing Multiple Tabs"
        Me.ToolTip12.SetToolTip(Me.warnonclosingmultiple, "A notification will be shown when multiple tabs are opened and you close IE.")
        Me.warnonclosingmultiple.UseVisualStyleBackColor = True
        '
        'autohidetabbar
        '
        Me.autohidetabbar.AutoSize = True
        Me.autohidetabbar.Location = New System.Drawing.Point(12, 77)
        Me.autohidetabbar.Margin = New System.Windows.Forms.Padding(2)
        Me.autohidetabbar.Name = "autohidetabbar"
        Me.autohidetabbar.Size = New System.Drawing.Size(275, 19)
        Me.autohidetabbar.TabIndex = 9
        Me.autohidetabbar.Text = "Autohide the Tab Bar When In Fullscreen Mode"
        Me.ToolTip12.SetToolTip(Me.autohidetabbar, "When IE is in fullscreen mode, tab bar will automatically hide")
        Me.autohidetabbar.UseVisualStyleBackColor = True
        '
        'clearcacheon
        '
        Me.clearcacheon.AutoSize = True
        Me.clearcacheon.Location = New System.Drawing.Point(402, 27)
        Me.clearcacheon.Margin = New System.Windows.Forms.Padding(2)
        Me.clearcacheon.Name = "clearcacheon"
        Me.clearcacheon.Size = New System.Drawing.Size(160, 19)
        Me.clearcacheon.TabIndex = 13
        Me.clearcacheon.Text = "Clear Cache On Every Exit"
        Me.ToolTip12.SetToolTip(Me.clearcacheon, "It will make history deleted every time you exit IE.")
        Me.clearcacheon.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.enablecaret)
        Me.GroupBox3.Controls.Add(Me.homepage)
        Me.GroupBox3.Controls.Add(Me.usecleartype)
        Me.GroupBox3.Controls.Add(Me.Label35)
        Me.GroupBox3.Controls.Add(Me.enablesuggeste)
        Me.GroupBox3.Controls.Add(Me.enablemenubar)
        Me.GroupBox3.Controls.Add(Me.disablecompati)
        Me.GroupBox3.Location = New System.Drawing.Point(8, 5)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(651, 128)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "General"
        '
        'enablecaret
        '
        Me.enablecaret.AutoSize = True
        Me.enablecaret.Location = New System.Drawing.Point(12, 70)
        Me.enablecaret.Margin = New System.Windows.Forms.Padding(2)
        Me.enablecaret.Name = "enablecaret"
        Me.enablecaret.Size = New System.Drawing.Size(296, 19)
        Me.enablecaret.TabIndex = 0
        Me.enablecaret.Text = "Enable Caret Browsing For New Tabs And Windows"
        Me.ToolTip12.SetToolTip(Me.enablecaret, "Caret Browsing feature enables a movable cursor in web pages, allowing you to sel" & _
        "ect text with the keyboard.")
        Me.enablecaret.UseVisualStyleBackColor = True
        '
        'homepage
        '
        Me.homepage.Location = New System.Drawing.Point(368, 18)
        Me.homepage.Name = "homepage"
        Me.homepage.Size = New System.Drawing.Size(235, 23)
        Me.homepage.TabIndex = 2
        '
        'usecleartype
        '
        Me.usecleartype.AutoSize = True
        Me.usecleartype.Location = New System.Drawing.Point(12, 94)
        Me.usecleartype.Margin = New System.Windows.Forms.Padding(2)
        Me.usecleartype.Name = "usecleartype"
        Me.usecleartype.Size = New System.Drawing.Size(128, 19)
        Me.usecleartype.TabIndex = 7
        Me.usecleartype.Text = "Use ClearType Font"
        Me.ToolTip12.SetToolTip(Me.usecleartype, "It enabled IE to use clear looking font.")
        Me.usecleartype.UseVisualStyleBackColor = True
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(279, 22)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(69, 15)
        Me.Label35.TabIndex = 1
        Me.Label35.Text = "Homepage:"
        '
        'enablesuggeste
        '
        Me.enablesuggeste.AutoSize = True
        Me.enablesuggeste.Location = New System.Drawing.Point(12, 46)
        Me.enablesuggeste.Margin = New System.Windows.Forms.Padding(2)
        Me.enablesuggeste.Name = "enablesuggeste"
        Me.enablesuggeste.Size = New System.Drawing.Size(146, 19)
        Me.enablesuggeste.TabIndex = 0
        Me.enablesuggeste.Text = "Enable Suggested Sites"
        Me.ToolTip12.SetToolTip(Me.enablesuggeste, "Suggested Sites is an online service which suggests new sites based on the histor" & _
        "y of IE.")
        Me.enablesuggeste.UseVisualStyleBackColor = True
        '
        'enablemenubar
        '
        Me.enablemenubar.AutoSize = True
        Me.enablemenubar.Location = New System.Drawing.Point(12, 22)
        Me.enablemenubar.Margin = New System.Windows.Forms.Padding(2)
        Me.enablemenubar.Name = "enablemenubar"
        Me.enablemenubar.Size = New System.Drawing.Size(115, 19)
        Me.enablemenubar.TabIndex = 0
        Me.enablemenubar.Text = "Enable Menu Bar"
        Me.ToolTip12.SetToolTip(Me.enablemenubar, "It enables the File, Edit, View etc. options in IE")
        Me.enablemenubar.UseVisualStyleBackColor = True
        '
        'disablecompati
        '
        Me.disablecompati.AutoSize = True
        Me.disablecompati.Location = New System.Drawing.Point(400, 91)
        Me.disablecompati.Margin = New System.Windows.Forms.Padding(2)
        Me.disablecompati.Name = "disablecompati"
        Me.disablecompati.Size = New System.Drawing.Size(160, 19)
        Me.disablecompati.TabIndex = 13
        Me.disablecompati.Text = "Disable Compatibility List"
        Me.ToolTip12.SetToolTip(Me.disablecompati, "It will simply disable adding sites to the list of compatiblity view.")
        Me.disablecompati.UseVisualStyleBackColor = True
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Location = New System.Drawing.Point(-3, 0)
        Me.SplitContainer1.Margin = New System.Windows.Forms.Padding(2)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.Color.DarkGreen
        Me.SplitContainer1.Panel1.BackgroundImage = CType(resources.GetObject("SplitContainer1.Panel1.BackgroundImage"), System.Drawing.Image)
        Me.SplitContainer1.Panel1.Controls.Add(Me.PictureBox3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label21)
        Me.SplitContainer1.Panel1.Controls.Add(Me.sideadditional)
        Me.SplitContainer1.Panel1.Controls.Add(Me.sideabout)
        Me.SplitContainer1.Panel1.Controls.Add(Me.sideie)
        Me.SplitContainer1.Panel1.Controls.Add(Me.sidesecurity)
        Me.SplitContainer1.Panel1.Controls.Add(Me.sideperformance)
        Me.SplitContainer1.Panel1.Controls.Add(Me.sideuser)
        Me.SplitContainer1.Panel1.Controls.Add(Me.sidesysinfo)
        Me.SplitContainer1.Panel1.Controls.Add(Me.sidecustomiza)
        Me.SplitContainer1.Panel1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.SplitContainer1.Panel2Collapsed = True
        Me.SplitContainer1.Panel2MinSize = 0
        Me.SplitContainer1.Size = New System.Drawing.Size(196, 564)
        Me.SplitContainer1.SplitterDistance = 68
        Me.SplitContainer1.SplitterWidth = 3
        Me.SplitContainer1.TabIndex = 1
        '
        'PictureBox3
        '
        Me.PictureBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(50, 397)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(80, 80)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 1
        Me.PictureBox3.TabStop = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label21.Font = New System.Drawing.Font("Segoe UI", 12.75!)
        Me.Label21.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label21.Location = New System.Drawing.Point(21, 490)
        Me.Label21.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(152, 23)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "Contoso Labs"
        '
        'sideadditional
        '
        Me.sideadditional.ActiveLinkColor = System.Drawing.Color.White
        Me.sideadditional.AutoSize = True
        Me.sideadditional.BackColor = System.Drawing.Color.Transparent
        Me.sideadditional.Font = New System.Drawing.Font("Segoe UI Symbol", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sideadditional.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.sideadditional.LinkColor = System.Drawing.Color.White
        Me.sideadditional.Location = New System.Drawing.Point(18, 229)
        Me.sideadditional.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.sideadditional.Name = "sideadditional"
        Me.sideadditional.Size = New System.Drawing.Size(81, 21)
        Me.sideadditional.TabIndex = 0
        Me.sideadditional.TabStop = True
        Me.sideadditional.Text = "Additional"
        '
        'sideabout
        '
        Me.sideabout.ActiveLinkColor = System.Drawing.Color.White
        Me.sideabout.AutoSize = True
        Me.sideabout.BackColor = System.Drawing.Color.Transparent
        Me.sideabout.Font = New System.Drawing.Font("Segoe UI Symbol", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sideabout.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.sideabout.LinkColor = System.Drawing.Color.White
        Me.sideabout.Location = New System.Drawing.Point(18, 263)
        Me.sideabout.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.sideabout.Name = "sideabout"
        Me.sideabout.Size = New System.Drawing.Size(52, 21)
        Me.sideabout.TabIndex = 0
        Me.sideabout.TabStop = True
        Me.sideabout.Text = "About"
        '
        'sideie
        '
        Me.sideie.ActiveLinkColor = System.Drawing.Color.White
        Me.sideie.AutoSize = True
        Me.sideie.BackColor = System.Drawing.Color.Transparent
        Me.sideie.Font = New System.Drawing.Font("Segoe UI Symbol", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sideie.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.sideie.LinkColor = System.Drawing.Color.White
        Me.sideie.Location = New System.Drawing.Point(18, 195)
        Me.sideie.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.sideie.Name = "sideie"
        Me.sideie.Size = New System.Drawing.Size(125, 21)
        Me.sideie.TabIndex = 0
        Me.sideie.TabStop = True
        Me.sideie.Text = "Internet Explorer"
        '
        'sidesecurity
        '
        Me.sidesecurity.ActiveLinkColor = System.Drawing.Color.White
        Me.sidesecurity.AutoSize = True
        Me.sidesecurity.BackColor = System.Drawing.Color.Transparent
        Me.sidesecurity.Font = New System.Drawing.Font("Segoe UI Symbol", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sidesecurity.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.sidesecurity.LinkColor = System.Drawing.Color.White
        Me.sidesecurity.Location = New System.Drawing.Point(18, 161)
        Me.sidesecurity.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.sidesecurity.Name = "sidesecurity"
        Me.sidesecurity.Size = New System.Drawing.Size(66, 21)
        Me.sidesecurity.TabIndex = 0
        Me.sidesecurity.TabStop = True
        Me.sidesecurity.Text = "Security"
        '
        'sideperformance
        '
        Me.sideperformance.ActiveLinkColor = System.Drawing.Color.White
        Me.sideperformance.AutoSize = True
        Me.sideperformance.BackColor = System.Drawing.Color.Transparent
        Me.sideperformance.Font = New System.Drawing.Font("Segoe UI Symbol", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sideperformance.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.sideperformance.LinkColor = System.Drawing.Color.White
        Me.sideperformance.Location = New System.Drawing.Point(18, 127)
        Me.sideperformance.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.sideperformance.Name = "sideperformance"
        Me.sideperformance.Size = New System.Drawing.Size(99, 21)
        Me.sideperformance.TabIndex = 0
        Me.sideperformance.TabStop = True
        Me.sideperformance.Text = "Performance"
        '
        'sideuser
        '
        Me.sideuser.ActiveLinkColor = System.Drawing.Color.White
        Me.sideuser.AutoSize = True
        Me.sideuser.BackColor = System.Drawing.Color.Transparent
        Me.sideuser.Font = New System.Drawing.Font("Segoe UI Symbol", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sideuser.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.sideuser.LinkColor = System.Drawing.Color.White
        Me.sideuser.Location = New System.Drawing.Point(18, 93)
        Me.sideuser.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.sideuser.Name = "sideuser"
        Me.sideuser.Size = New System.Drawing.Size(109, 21)
        Me.sideuser.TabIndex = 0
        Me.sideuser.TabStop = True
        Me.sideuser.Text = "User Accounts"
        '
        'sidesysinfo
        '
        Me.sidesysinfo.ActiveLinkColor = System.Drawing.Color.White
        Me.sidesysinfo.AutoSize = True
        Me.sidesysinfo.BackColor = System.Drawing.Color.Transparent
        Me.sidesysinfo.Font = New System.Drawing.Font("Segoe UI Symbol", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sidesysinfo.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.sidesysinfo.LinkColor = System.Drawing.Color.White
        Me.sidesysinfo.Location = New System.Drawing.Point(18, 25)
        Me.sidesysinfo.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.sidesysinfo.Name = "sidesysinfo"
        Me.sidesysinfo.Size = New System.Drawing.Size(147, 21)
        Me.sidesysinfo.TabIndex = 0
        Me.sidesysinfo.TabStop = True
        Me.sidesysinfo.Text = "System Information"
        '
        'sidecustomiza
        '
        Me.sidecustomiza.ActiveLinkColor = System.Drawing.Color.White
        Me.sidecustomiza.AutoSize = True
        Me.sidecustomiza.BackColor = System.Drawing.Color.Transparent
        Me.sidecustomiza.Font = New System.Drawing.Font("Segoe UI Symbol", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sidecustomiza.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.sidecustomiza.LinkColor = System.Drawing.Color.White
        Me.sidecustomiza.Location = New System.Drawing.Point(18, 59)
        Me.sidecustomiza.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.sidecustomiza.Name = "sidecustomiza"
        Me.sidecustomiza.Size = New System.Drawing.Size(110, 21)
        Me.sidecustomiza.TabIndex = 0
        Me.sidecustomiza.TabStop = True
        Me.sidecustomiza.Text = "Customization"
        '
        'Button1
        '
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DodgerBlue
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.RoyalBlue
        Me.Button1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button1.Location = New System.Drawing.Point(792, 525)
        Me.Button1.Margin = New System.Windows.Forms.Padding(2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(76, 26)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "Apply"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Bitmaps|*.bmp"
        '
        'ToolTip12
        '
        Me.ToolTip12.AutoPopDelay = 5000
        Me.ToolTip12.InitialDelay = 500
        Me.ToolTip12.ReshowDelay = 100
        Me.ToolTip12.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip12.ToolTipTitle = "What is this?"
        '
        'Button3
        '
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DodgerBlue
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.RoyalBlue
        Me.Button3.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button3.Location = New System.Drawing.Point(699, 525)
        Me.Button3.Margin = New System.Windows.Forms.Padding(2)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(76, 26)
        Me.Button3.TabIndex = 4
        Me.Button3.Text = "Close"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.AutoSize = True
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DodgerBlue
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.RoyalBlue
        Me.Button4.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button4.Location = New System.Drawing.Point(579, 525)
        Me.Button4.Margin = New System.Windows.Forms.Padding(2)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(103, 26)
        Me.Button4.TabIndex = 4
        Me.Button4.Text = "Restore Defaults"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DodgerBlue
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.RoyalBlue
        Me.Button5.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button5.Location = New System.Drawing.Point(198, 525)
        Me.Button5.Margin = New System.Windows.Forms.Padding(2)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(130, 26)
        Me.Button5.TabIndex = 4
        Me.Button5.Text = "Create Restore Point"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "Ultimate Windows Tweaker"
        Me.NotifyIcon1.Visible = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 3000
        '
        'App1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(880, 557)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.TabControl1)
        Me.Font = New System.Drawing.Font("Segoe UI Semilight", 11.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "App1"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ultimate Windows Tweaker 3"
        Me.TabControl1.ResumeLayout(False)
        Me.SysInfo.ResumeLayout(False)
        Me.SysInfo.PerformLayout()
        Me.Logon.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Security.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.taskbar1.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.delaytime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rightmargin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.leftmargin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bottommargin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.topmargin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.minthumbnail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.maxthumbnail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.Performance.ResumeLayout(False)
        Me.Performance.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        CType(Me.thirdbar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.secondbar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.firstbar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.WindowsExplorer.ResumeLayout(False)
        Me.WindowsExplorer.PerformLayout()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.AdditionalTweaks.ResumeLayout(False)
        Me.AdditionalTweaks.PerformLayout()
        CType(Me.scrollbarwidth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        CType(Me.cursorblinkingtime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.blinkingcursorwidth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.Windows8.ResumeLayout(False)
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        CType(Me.userpictureslide, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.usernameslide, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.righttoleft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lefttoright, System.ComponentModel.ISupportInitialize).EndInit()
        Me.About.ResumeLayout(False)
        Me.About.PerformLayout()
        Me.additionmetro.ResumeLayout(False)
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        CType(Me.notificationsdisplay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        CType(Me.slideshowdura, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ie.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        CType(Me.SplitContainer1,System.ComponentModel.ISupportInitialize).EndInit
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.PictureBox3,System.ComponentModel.ISupportInitialize).EndInit
        Me.ResumeLayout(False)
        Me.PerformLayout

End Sub

End Class
