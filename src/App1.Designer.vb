Partial Class App1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.SysInfo = New System.Windows.Forms.TabPage()
        Me.sfcscan = New System.Windows.Forms.Button()
        Me.recovery = New System.Windows.Forms.Button()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Compname = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.username = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ram = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.systype = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.processor = New System.Windows.Forms.Label()
        Me.wei = New System.Windows.Forms.Label()
        Me.os = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Logon = New System.Windows.Forms.TabPage()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.disablecad = New System.Windows.Forms.CheckBox()
        Me.enableverbose = New System.Windows.Forms.CheckBox()
        Me.enabledetectionof = New System.Windows.Forms.CheckBox()
        Me.enableadminapproval = New System.Windows.Forms.CheckBox()
        Me.enablevirtualization = New System.Windows.Forms.CheckBox()
        Me.disableswitching = New System.Windows.Forms.CheckBox()
        Me.disableupdatinggroup = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Security = New System.Windows.Forms.TabPage()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.disablewinstore = New System.Windows.Forms.CheckBox()
        Me.disableaddfeatures = New System.Windows.Forms.CheckBox()
        Me.disablewinmobilitycenter = New System.Windows.Forms.CheckBox()
        Me.disableautorestartaf = New System.Windows.Forms.CheckBox()
        Me.removecomplete = New System.Windows.Forms.CheckBox()
        Me.disablewinupdates = New System.Windows.Forms.CheckBox()
        Me.disablewinsoundrecorder = New System.Windows.Forms.CheckBox()
        Me.disablewinscripthost = New System.Windows.Forms.CheckBox()
        Me.disablewinerrorreporting = New System.Windows.Forms.CheckBox()
        Me.disablewinmediacenter = New System.Windows.Forms.CheckBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.turnoffuser = New System.Windows.Forms.CheckBox()
        Me.disabledisplayper = New System.Windows.Forms.CheckBox()
        Me.disableaccesstotaskbarcon = New System.Windows.Forms.CheckBox()
        Me.disablechangingwallpaper = New System.Windows.Forms.CheckBox()
        Me.restrictaccesstotaskbarandstart = New System.Windows.Forms.CheckBox()
        Me.disableexplorercontextmenu = New System.Windows.Forms.CheckBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.disableinternetcomm = New System.Windows.Forms.CheckBox()
        Me.disablesnapins = New System.Windows.Forms.CheckBox()
        Me.disableadminshares = New System.Windows.Forms.CheckBox()
        Me.disablefolderoptionsmenu = New System.Windows.Forms.CheckBox()
        Me.disableencryptingfile = New System.Windows.Forms.CheckBox()
        Me.disablesysrestore = New System.Windows.Forms.CheckBox()
        Me.disablecolorandappear = New System.Windows.Forms.CheckBox()
        Me.disablecmndprompt = New System.Windows.Forms.CheckBox()
        Me.disablewinkeyshortcuts = New System.Windows.Forms.CheckBox()
        Me.disabletskmngr = New System.Windows.Forms.CheckBox()
        Me.disablecontrlpanel = New System.Windows.Forms.CheckBox()
        Me.disableautologon = New System.Windows.Forms.CheckBox()
        Me.disabletheability = New System.Windows.Forms.CheckBox()
        Me.disabletheabilityofshutdown = New System.Windows.Forms.CheckBox()
        Me.disableuseraccountcontrol = New System.Windows.Forms.CheckBox()
        Me.disableregedit = New System.Windows.Forms.CheckBox()
        Me.taskbar1 = New System.Windows.Forms.TabPage()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.val = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.delaytime = New System.Windows.Forms.TrackBar()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.rightmargin = New System.Windows.Forms.TrackBar()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.leftmargin = New System.Windows.Forms.TrackBar()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.bottommargin = New System.Windows.Forms.TrackBar()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.topmargin = New System.Windows.Forms.TrackBar()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.minthumbnail = New System.Windows.Forms.TrackBar()
        Me.slide5 = New System.Windows.Forms.TextBox()
        Me.maxthumbnail = New System.Windows.Forms.TrackBar()
        Me.slide4 = New System.Windows.Forms.TextBox()
        Me.slide1 = New System.Windows.Forms.TextBox()
        Me.slide3 = New System.Windows.Forms.TextBox()
        Me.slide2 = New System.Windows.Forms.TextBox()
        Me.slide11 = New System.Windows.Forms.TextBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Taskbar = New System.Windows.Forms.CheckBox()
        Me.space = New System.Windows.Forms.CheckBox()
        Me.clock = New System.Windows.Forms.CheckBox()
        Me.taskbuttons = New System.Windows.Forms.CheckBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.removeactioncenter = New System.Windows.Forms.CheckBox()
        Me.removebattery = New System.Windows.Forms.CheckBox()
        Me.clockforever = New System.Windows.Forms.CheckBox()
        Me.network = New System.Windows.Forms.CheckBox()
        Me.volume = New System.Windows.Forms.CheckBox()
        Me.notifyarea = New System.Windows.Forms.CheckBox()
        Me.Performance = New System.Windows.Forms.TabPage()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.eightmb = New System.Windows.Forms.RadioButton()
        Me.sixmb = New System.Windows.Forms.RadioButton()
        Me.fourmb = New System.Windows.Forms.RadioButton()
        Me.threemb = New System.Windows.Forms.RadioButton()
        Me.twomb = New System.Windows.Forms.RadioButton()
        Me.onemb = New System.Windows.Forms.RadioButton()
        Me.halfmb = New System.Windows.Forms.RadioButton()
        Me.chothaimb = New System.Windows.Forms.RadioButton()
        Me.turnoffsearchindexer = New System.Windows.Forms.CheckBox()
        Me.disableautomaticfolderviewdis = New System.Windows.Forms.CheckBox()
        Me.alwaysunloaddlls = New System.Windows.Forms.CheckBox()
        Me.restartshellauto = New System.Windows.Forms.CheckBox()
        Me.disablesmooth = New System.Windows.Forms.CheckBox()
        Me.increasepriorityof = New System.Windows.Forms.CheckBox()
        Me.disablewinupdate = New System.Windows.Forms.CheckBox()
        Me.disableprinterspool = New System.Windows.Forms.CheckBox()
        Me.disablesuperfe = New System.Windows.Forms.CheckBox()
        Me.disableprefetchser = New System.Windows.Forms.CheckBox()
        Me.disablewinsecuritycenterservice = New System.Windows.Forms.CheckBox()
        Me.disabletabletinout = New System.Windows.Forms.CheckBox()
        Me.disablewintime = New System.Windows.Forms.CheckBox()
        Me.autoendnonrespon = New System.Windows.Forms.CheckBox()
        Me.third = New System.Windows.Forms.Label()
        Me.second = New System.Windows.Forms.Label()
        Me.thirdbar = New System.Windows.Forms.TrackBar()
        Me.first = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.secondbar = New System.Windows.Forms.TrackBar()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.firstbar = New System.Windows.Forms.TrackBar()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.WindowsExplorer = New System.Windows.Forms.TabPage()
        Me.removeshortarrows = New System.Windows.Forms.Button()
        Me.removeshortc = New System.Windows.Forms.CheckBox()
        Me.delpagefile = New System.Windows.Forms.CheckBox()
        Me.disableaeropeek = New System.Windows.Forms.CheckBox()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.addmoveto = New System.Windows.Forms.CheckBox()
        Me.addcopyto = New System.Windows.Forms.CheckBox()
        Me.addopencommand = New System.Windows.Forms.CheckBox()
        Me.addtakeownership = New System.Windows.Forms.CheckBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.changewindowpaddingsize = New System.Windows.Forms.DomainUpDown()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.enablecheckbox = New System.Windows.Forms.CheckBox()
        Me.restorelastopened = New System.Windows.Forms.CheckBox()
        Me.lastactivewindow = New System.Windows.Forms.CheckBox()
        Me.showstatusbar = New System.Windows.Forms.CheckBox()
        Me.disableaerosnap = New System.Windows.Forms.CheckBox()
        Me.disableaeroshake = New System.Windows.Forms.CheckBox()
        Me.launchfoldersina = New System.Windows.Forms.CheckBox()
        Me.hidepreviewpane = New System.Windows.Forms.CheckBox()
        Me.disablefullrowsel = New System.Windows.Forms.CheckBox()
        Me.disableinfotipfor = New System.Windows.Forms.CheckBox()
        Me.dontshowlowdisk = New System.Windows.Forms.CheckBox()
        Me.enableautocolorization = New System.Windows.Forms.CheckBox()
        Me.showwindowsversion = New System.Windows.Forms.CheckBox()
        Me.AdditionalTweaks = New System.Windows.Forms.TabPage()
        Me.useautoplayforall = New System.Windows.Forms.CheckBox()
        Me.scrollbarwidth = New System.Windows.Forms.TrackBar()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.integratetodesktop = New System.Windows.Forms.CheckBox()
        Me.runonstartup = New System.Windows.Forms.CheckBox()
        Me.autorestart = New System.Windows.Forms.CheckBox()
        Me.cursorblinkingtime = New System.Windows.Forms.NumericUpDown()
        Me.blinkingcursorwidth = New System.Windows.Forms.NumericUpDown()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.Preventnetworkautodiscovery = New System.Windows.Forms.CheckBox()
        Me.hideentire = New System.Windows.Forms.CheckBox()
        Me.disabledefaultadminand = New System.Windows.Forms.CheckBox()
        Me.setglobalnetworkoff = New System.Windows.Forms.CheckBox()
        Me.enablentlm2 = New System.Windows.Forms.CheckBox()
        Me.DisablerecentsharesinNetworkPlaces = New System.Windows.Forms.CheckBox()
        Me.HidecomputerfromtheBrowserlist = New System.Windows.Forms.CheckBox()
        Me.Restrictaccessoveranonymousconnections = New System.Windows.Forms.CheckBox()
        Me.EnabletheNetworkAdapterOnboardProcessor = New System.Windows.Forms.CheckBox()
        Me.dpiscale = New System.Windows.Forms.DomainUpDown()
        Me.DomainUpDown2 = New System.Windows.Forms.DomainUpDown()
        Me.turnoffautomatictermination = New System.Windows.Forms.CheckBox()
        Me.usesmalltaskbaricons = New System.Windows.Forms.CheckBox()
        Me.showballoons = New System.Windows.Forms.CheckBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.hideinactiveicons = New System.Windows.Forms.CheckBox()
        Me.Windows8 = New System.Windows.Forms.TabPage()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.dontreplacecmd = New System.Windows.Forms.CheckBox()
        Me.showcharms = New System.Windows.Forms.CheckBox()
        Me.showdesktopback = New System.Windows.Forms.CheckBox()
        Me.switchbtwrecentapps = New System.Windows.Forms.CheckBox()
        Me.listdesktopapps = New System.Windows.Forms.CheckBox()
        Me.gotodesktopinstead = New System.Windows.Forms.CheckBox()
        Me.showtheapps = New System.Windows.Forms.CheckBox()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.textuserpicture = New System.Windows.Forms.TextBox()
        Me.textusernameslide = New System.Windows.Forms.TextBox()
        Me.textrighttoleft = New System.Windows.Forms.TextBox()
        Me.textlefttoright = New System.Windows.Forms.TextBox()
        Me.userpictureslide = New System.Windows.Forms.TrackBar()
        Me.usernameslide = New System.Windows.Forms.TrackBar()
        Me.righttoleft = New System.Windows.Forms.TrackBar()
        Me.lefttoright = New System.Windows.Forms.TrackBar()
        Me.playstartanimation = New System.Windows.Forms.CheckBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.About = New System.Windows.Forms.TabPage()
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel6 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.additionmetro = New System.Windows.Forms.TabPage()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.clearrecentlistitems = New System.Windows.Forms.Button()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.enablefirstsignin = New System.Windows.Forms.CheckBox()
        Me.disablehibernate = New System.Windows.Forms.CheckBox()
        Me.disablepasswordreveal = New System.Windows.Forms.CheckBox()
        Me.turnonsmartscreenfilterstore = New System.Windows.Forms.CheckBox()
        Me.disablechangingstart = New System.Windows.Forms.CheckBox()
        Me.enabletilelock = New System.Windows.Forms.CheckBox()
        Me.disablelookfor = New System.Windows.Forms.CheckBox()
        Me.disabletoastnotify = New System.Windows.Forms.CheckBox()
        Me.disableyouhavenew = New System.Windows.Forms.CheckBox()
        Me.notificationsdisplay = New System.Windows.Forms.TrackBar()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.disablechanginglockscreenim = New System.Windows.Forms.CheckBox()
        Me.slideshowdura = New System.Windows.Forms.NumericUpDown()
        Me.disablelockscr = New System.Windows.Forms.CheckBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.enableuserswitching = New System.Windows.Forms.CheckBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.usethosepicswhich = New System.Windows.Forms.CheckBox()
        Me.sevenonbattery = New System.Windows.Forms.CheckBox()
        Me.enableslideshow = New System.Windows.Forms.CheckBox()
        Me.ie = New System.Windows.Forms.TabPage()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.enablesmartscreen = New System.Windows.Forms.CheckBox()
        Me.enabledom = New System.Windows.Forms.CheckBox()
        Me.usesoftwarerendering = New System.Windows.Forms.CheckBox()
        Me.showhttpserror = New System.Windows.Forms.CheckBox()
        Me.disablescriptdebug = New System.Windows.Forms.CheckBox()
        Me.enablethirdparty = New System.Windows.Forms.CheckBox()
        Me.disableactivescripting = New System.Windows.Forms.CheckBox()
        Me.disablescriptingofjava = New System.Windows.Forms.CheckBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.showtabsbelowaddress = New System.Windows.Forms.CheckBox()
        Me.notifywhendownloadcompletes = New System.Windows.Forms.CheckBox()
        Me.speedupie = New System.Windows.Forms.CheckBox()
        Me.enablesomooth = New System.Windows.Forms.CheckBox()
        Me.enabledonottrac = New System.Windows.Forms.CheckBox()
        Me.enableautoim = New System.Windows.Forms.CheckBox()
        Me.allowrunningexec = New System.Windows.Forms.CheckBox()
        Me.checkexecsign = New System.Windows.Forms.CheckBox()
        Me.loadinfullscreen = New System.Windows.Forms.CheckBox()
        Me.warnonclosingmultiple = New System.Windows.Forms.CheckBox()
        Me.autohidetabbar = New System.Windows.Forms.CheckBox()
        Me.clearcacheon = New System.Windows.Forms.CheckBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.enablecaret = New System.Windows.Forms.CheckBox()
        Me.homepage = New System.Windows.Forms.TextBox()
        Me.usecleartype = New System.Windows.Forms.CheckBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.enablesuggeste = New System.Windows.Forms.CheckBox()
        Me.enablemenubar = New System.Windows.Forms.CheckBox()
        Me.disablecompati = New System.Windows.Forms.CheckBox()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.sideadditional = New System.Windows.Forms.LinkLabel()
        Me.sideabout = New System.Windows.Forms.LinkLabel()
        Me.sideie = New System.Windows.Forms.LinkLabel()
        Me.sidesecurity = New System.Windows.Forms.LinkLabel()
        Me.sideperformance = New System.Windows.Forms.LinkLabel()
        Me.sideuser = New System.Windows.Forms.LinkLabel()
        Me.sidesysinfo = New System.Windows.Forms.LinkLabel()
        Me.sidecustomiza = New System.Windows.Forms.LinkLabel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.ToolTip12 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TabControl1.SuspendLayout()
        Me.SysInfo.SuspendLayout()
        Me.Logon.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Security.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.taskbar1.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.delaytime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rightmargin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.leftmargin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bottommargin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.topmargin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.minthumbnail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.maxthumbnail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.Performance.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        CType(Me.thirdbar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.secondbar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.firstbar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.WindowsExplorer.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.AdditionalTweaks.SuspendLayout()
        CType(Me.scrollbarwidth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox19.SuspendLayout()
        CType(Me.cursorblinkingtime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.blinkingcursorwidth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox13.SuspendLayout()
        Me.Windows8.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        CType(Me.userpictureslide, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.usernameslide, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.righttoleft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lefttoright, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.About.SuspendLayout()
        Me.additionmetro.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        CType(Me.notificationsdisplay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox15.SuspendLayout()
        CType(Me.slideshowdura, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ie.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.SysInfo)
        Me.TabControl1.Controls.Add(Me.Logon)
        Me.TabControl1.Controls.Add(Me.Security)
        Me.TabControl1.Controls.Add(Me.taskbar1)
        Me.TabControl1.Controls.Add(Me.Performance)
        Me.TabControl1.Controls.Add(Me.WindowsExplorer)
        Me.TabControl1.Controls.Add(Me.AdditionalTweaks)
        Me.TabControl1.Controls.Add(Me.Windows8)
        Me.TabControl1.Controls.Add(Me.About)
        Me.TabControl1.Controls.Add(Me.additionmetro)
        Me.TabControl1.Controls.Add(Me.ie)
        Me.TabControl1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TabControl1.HotTrack = True
        Me.TabControl1.Location = New System.Drawing.Point(199, 3)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(2)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.RightToLeftLayout = True
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.ShowToolTips = True
        Me.TabControl1.Size = New System.Drawing.Size(677, 515)
        Me.TabControl1.TabIndex = 0
        '
        'SysInfo
        '
        Me.SysInfo.Controls.Add(Me.sfcscan)
        Me.SysInfo.Controls.Add(Me.recovery)
        Me.SysInfo.Controls.Add(Me.Label34)
        Me.SysInfo.Controls.Add(Me.Label41)
        Me.SysInfo.Controls.Add(Me.Compname)
        Me.SysInfo.Controls.Add(Me.Label50)
        Me.SysInfo.Controls.Add(Me.Label49)
        Me.SysInfo.Controls.Add(Me.Label7)
        Me.SysInfo.Controls.Add(Me.username)
        Me.SysInfo.Controls.Add(Me.Label6)
        Me.SysInfo.Controls.Add(Me.ram)
        Me.SysInfo.Controls.Add(Me.Label5)
        Me.SysInfo.Controls.Add(Me.systype)
        Me.SysInfo.Controls.Add(Me.Label3)
        Me.SysInfo.Controls.Add(Me.processor)
        Me.SysInfo.Controls.Add(Me.wei)
        Me.SysInfo.Controls.Add(Me.os)
        Me.SysInfo.Controls.Add(Me.Label51)
        Me.SysInfo.Controls.Add(Me.Label2)
        Me.SysInfo.Controls.Add(Me.Label1)
        Me.SysInfo.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.SysInfo.Location = New System.Drawing.Point(4, 24)
        Me.SysInfo.Margin = New System.Windows.Forms.Padding(2)
        Me.SysInfo.Name = "SysInfo"
        Me.SysInfo.Size = New System.Drawing.Size(669, 487)
        Me.SysInfo.TabIndex = 3
        Me.SysInfo.Text = "System Information"
        Me.SysInfo.UseVisualStyleBackColor = True
        '
        'sfcscan
        '
        Me.sfcscan.Location = New System.Drawing.Point(458, 385)
        Me.sfcscan.Name = "sfcscan"
        Me.sfcscan.Size = New System.Drawing.Size(184, 32)
        Me.sfcscan.TabIndex = 10
        Me.sfcscan.Text = "System FIle Checker Utility"
        Me.sfcscan.UseVisualStyleBackColor = True
        '
        'recovery
        '
        Me.recovery.Location = New System.Drawing.Point(458, 322)
        Me.recovery.Name = "recovery"
        Me.recovery.Size = New System.Drawing.Size(184, 32)
        Me.recovery.TabIndex = 10
        Me.recovery.Text = "Advanced Recovery Options"
        Me.recovery.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(223, 69)
        Me.Label34.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(22, 15)
        Me.Label34.TabIndex = 9
        Me.Label34.Text = "OS"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(223, 47)
        Me.Label41.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(22, 15)
        Me.Label41.TabIndex = 9
        Me.Label41.Text = "OS"
        '
        'Compname
        '
        Me.Compname.AutoSize = True
        Me.Compname.Location = New System.Drawing.Point(223, 258)
        Me.Compname.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Compname.Name = "Compname"
        Me.Compname.Size = New System.Drawing.Size(22, 15)
        Me.Compname.TabIndex = 9
        Me.Compname.Text = "OS"
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(20, 385)
        Me.Label50.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(419, 46)
        Me.Label50.TabIndex = 8
        Me.Label50.Text = "Run sfc /scannow to replace your corrupted or modified system files with original " &
    "Microsoft default files, whenever you feel the need to do it."
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(20, 322)
        Me.Label49.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(419, 44)
        Me.Label49.TabIndex = 8
        Me.Label49.Text = "If you feel the need to, you can open Advanced Recovery Options and use System Re" &
    "store or other recovery options."
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(34, 254)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(96, 15)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "Computer Name"
        '
        'username
        '
        Me.username.AutoSize = True
        Me.username.Location = New System.Drawing.Point(223, 227)
        Me.username.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.username.Name = "username"
        Me.username.Size = New System.Drawing.Size(22, 15)
        Me.username.TabIndex = 7
        Me.username.Text = "OS"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(34, 224)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(60, 15)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Username"
        '
        'ram
        '
        Me.ram.AutoSize = True
        Me.ram.Location = New System.Drawing.Point(223, 196)
        Me.ram.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ram.Name = "ram"
        Me.ram.Size = New System.Drawing.Size(22, 15)
        Me.ram.TabIndex = 5
        Me.ram.Text = "OS"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(34, 193)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 15)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Installed RAM"
        '
        'systype
        '
        Me.systype.AutoSize = True
        Me.systype.Location = New System.Drawing.Point(223, 164)
        Me.systype.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.systype.Name = "systype"
        Me.systype.Size = New System.Drawing.Size(22, 15)
        Me.systype.TabIndex = 3
        Me.systype.Text = "OS"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(34, 161)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(74, 15)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "System Type"
        '
        'processor
        '
        Me.processor.AutoSize = True
        Me.processor.Location = New System.Drawing.Point(223, 133)
        Me.processor.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.processor.Name = "processor"
        Me.processor.Size = New System.Drawing.Size(22, 15)
        Me.processor.TabIndex = 1
        Me.processor.Text = "OS"
        '
        'wei
        '
        Me.wei.AutoSize = True
        Me.wei.Location = New System.Drawing.Point(223, 99)
        Me.wei.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.wei.Name = "wei"
        Me.wei.Size = New System.Drawing.Size(78, 15)
        Me.wei.TabIndex = 1
        Me.wei.Text = "Not Available"
        '
        'os
        '
        Me.os.AutoSize = True
        Me.os.Location = New System.Drawing.Point(223, 25)
        Me.os.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.os.Name = "os"
        Me.os.Size = New System.Drawing.Size(22, 15)
        Me.os.TabIndex = 1
        Me.os.Text = "OS"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(34, 99)
        Me.Label51.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(41, 15)
        Me.Label51.TabIndex = 0
        Me.Label51.Text = "Rating"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(34, 130)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(58, 15)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Processor"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(34, 24)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(101, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Operating System"
        '
        'Logon
        '
        Me.Logon.Controls.Add(Me.GroupBox10)
        Me.Logon.Controls.Add(Me.GroupBox2)
        Me.Logon.Controls.Add(Me.GroupBox1)
        Me.Logon.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Logon.Location = New System.Drawing.Point(4, 24)
        Me.Logon.Margin = New System.Windows.Forms.Padding(2)
        Me.Logon.Name = "Logon"
        Me.Logon.Size = New System.Drawing.Size(669, 487)
        Me.Logon.TabIndex = 4
        Me.Logon.Text = "User Accounts"
        Me.Logon.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.ComboBox1)
        Me.GroupBox10.Controls.Add(Me.Label27)
        Me.GroupBox10.Location = New System.Drawing.Point(11, 413)
        Me.GroupBox10.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox10.Size = New System.Drawing.Size(642, 63)
        Me.GroupBox10.TabIndex = 9
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "System Failure"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Automatically restart", "Show BSOD (Blue Screen of death)"})
        Me.ComboBox1.Location = New System.Drawing.Point(334, 23)
        Me.ComboBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(200, 23)
        Me.ComboBox1.TabIndex = 1
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(9, 27)
        Me.Label27.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(297, 15)
        Me.Label27.TabIndex = 0
        Me.Label27.Text = "What should be done on system failure due to an error:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.RichTextBox1)
        Me.GroupBox2.Controls.Add(Me.TextBox1)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Location = New System.Drawing.Point(11, 292)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox2.Size = New System.Drawing.Size(642, 115)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Logon Message"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(393, 17)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(240, 94)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "(Leave fields blank If you want to disable message in logon)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Both fiel" &
    "ds must be filled in order to show message)"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RichTextBox1.Location = New System.Drawing.Point(225, 62)
        Me.RichTextBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(114, 46)
        Me.RichTextBox1.TabIndex = 3
        Me.RichTextBox1.Text = ""
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(225, 24)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(114, 23)
        Me.TextBox1.TabIndex = 2
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(13, 72)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(145, 15)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Text of Message after Title"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(13, 28)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(93, 15)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Title of Message"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button6)
        Me.GroupBox1.Controls.Add(Me.disablecad)
        Me.GroupBox1.Controls.Add(Me.enableverbose)
        Me.GroupBox1.Controls.Add(Me.enabledetectionof)
        Me.GroupBox1.Controls.Add(Me.enableadminapproval)
        Me.GroupBox1.Controls.Add(Me.enablevirtualization)
        Me.GroupBox1.Controls.Add(Me.disableswitching)
        Me.GroupBox1.Controls.Add(Me.disableupdatinggroup)
        Me.GroupBox1.Controls.Add(Me.CheckBox4)
        Me.GroupBox1.Controls.Add(Me.CheckBox3)
        Me.GroupBox1.Controls.Add(Me.CheckBox2)
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.Location = New System.Drawing.Point(11, 4)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Size = New System.Drawing.Size(642, 279)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Tweaks"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(403, 237)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(230, 30)
        Me.Button6.TabIndex = 7
        Me.Button6.Text = "Change User Account Control Settings"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'disablecad
        '
        Me.disablecad.AutoSize = True
        Me.disablecad.Location = New System.Drawing.Point(11, 251)
        Me.disablecad.Margin = New System.Windows.Forms.Padding(2)
        Me.disablecad.Name = "disablecad"
        Me.disablecad.Size = New System.Drawing.Size(286, 19)
        Me.disablecad.TabIndex = 3
        Me.disablecad.Text = "Require Users To Press CTRL+ALT+DEL To Logon"
        Me.ToolTip12.SetToolTip(Me.disablecad, "CTRL+ALT+DEL would be required to press in order to login")
        Me.disablecad.UseVisualStyleBackColor = True
        '
        'enableverbose
        '
        Me.enableverbose.AutoSize = True
        Me.enableverbose.Location = New System.Drawing.Point(11, 228)
        Me.enableverbose.Margin = New System.Windows.Forms.Padding(2)
        Me.enableverbose.Name = "enableverbose"
        Me.enableverbose.Size = New System.Drawing.Size(197, 19)
        Me.enableverbose.TabIndex = 3
        Me.enableverbose.Text = "Enable Verbose Logon Messages"
        Me.ToolTip12.SetToolTip(Me.enableverbose, "This tweak allows all the actions that are being taken to be shown during shutdow" &
        "n, sign out or sign in.")
        Me.enableverbose.UseVisualStyleBackColor = True
        '
        'enabledetectionof
        '
        Me.enabledetectionof.AutoSize = True
        Me.enabledetectionof.Location = New System.Drawing.Point(11, 205)
        Me.enabledetectionof.Margin = New System.Windows.Forms.Padding(2)
        Me.enabledetectionof.Name = "enabledetectionof"
        Me.enabledetectionof.Size = New System.Drawing.Size(400, 19)
        Me.enabledetectionof.TabIndex = 3
        Me.enabledetectionof.Text = "Enable Detections Of Application Installation And Prompt For Elevation"
        Me.ToolTip12.SetToolTip(Me.enabledetectionof, "After using this, Application installation packages that require an elevation of " &
        "privilege to install will be heuristically detected and trigger the configured e" &
        "levation prompt.")
        Me.enabledetectionof.UseVisualStyleBackColor = True
        '
        'enableadminapproval
        '
        Me.enableadminapproval.AutoSize = True
        Me.enableadminapproval.Location = New System.Drawing.Point(11, 182)
        Me.enableadminapproval.Margin = New System.Windows.Forms.Padding(2)
        Me.enableadminapproval.Name = "enableadminapproval"
        Me.enableadminapproval.Size = New System.Drawing.Size(371, 19)
        Me.enableadminapproval.TabIndex = 3
        Me.enableadminapproval.Text = "Enable Admin Approval Mode For Built-In Administrator Account"
        Me.ToolTip12.SetToolTip(Me.enableadminapproval, "After using this tweak, any operation that requires elevation of privilege will p" &
        "rompt the user to approve the operation.")
        Me.enableadminapproval.UseVisualStyleBackColor = True
        '
        'enablevirtualization
        '
        Me.enablevirtualization.AutoSize = True
        Me.enablevirtualization.Location = New System.Drawing.Point(11, 159)
        Me.enablevirtualization.Margin = New System.Windows.Forms.Padding(2)
        Me.enablevirtualization.Name = "enablevirtualization"
        Me.enablevirtualization.Size = New System.Drawing.Size(396, 19)
        Me.enablevirtualization.TabIndex = 3
        Me.enablevirtualization.Text = "Enable Virtualize File And Registry Write Failures To Per-User Locations"
        Me.ToolTip12.SetToolTip(Me.enablevirtualization, "This security setting enables the redirection of legacy application write failure" &
        "s to defined locations in both the registry and file system.")
        Me.enablevirtualization.UseVisualStyleBackColor = True
        '
        'disableswitching
        '
        Me.disableswitching.AutoSize = True
        Me.disableswitching.Location = New System.Drawing.Point(11, 136)
        Me.disableswitching.Margin = New System.Windows.Forms.Padding(2)
        Me.disableswitching.Name = "disableswitching"
        Me.disableswitching.Size = New System.Drawing.Size(304, 19)
        Me.disableswitching.TabIndex = 3
        Me.disableswitching.Text = "Disable Switching To Secure Desktop While Elevating"
        Me.ToolTip12.SetToolTip(Me.disableswitching, "When UAC prompts open for an application, you must need to either allow or deny t" &
        "he app to run in order to access other apps. Using this option, you can disable " &
        "this behaviour")
        Me.disableswitching.UseVisualStyleBackColor = True
        '
        'disableupdatinggroup
        '
        Me.disableupdatinggroup.AutoSize = True
        Me.disableupdatinggroup.Location = New System.Drawing.Point(11, 113)
        Me.disableupdatinggroup.Margin = New System.Windows.Forms.Padding(2)
        Me.disableupdatinggroup.Name = "disableupdatinggroup"
        Me.disableupdatinggroup.Size = New System.Drawing.Size(247, 19)
        Me.disableupdatinggroup.TabIndex = 3
        Me.disableupdatinggroup.Text = "Disable Updating Group Policy On Startup"
        Me.ToolTip12.SetToolTip(Me.disableupdatinggroup, "It will make startup faster by disabling group policy's update process")
        Me.disableupdatinggroup.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(11, 90)
        Me.CheckBox4.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(264, 19)
        Me.CheckBox4.TabIndex = 6
        Me.CheckBox4.Text = "Remove Shutdown Tasks From Logon Screen"
        Me.ToolTip12.SetToolTip(Me.CheckBox4, "This option will remove the shutdown button present in the login screen")
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(11, 67)
        Me.CheckBox3.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(434, 19)
        Me.CheckBox3.TabIndex = 5
        Me.CheckBox3.Text = "Use Smart Card To Login (You must have one else you won't be able to login)"
        Me.ToolTip12.SetToolTip(Me.CheckBox3, "Make absolutely sure before using this option. You must have a smart card in orde" &
        "r to log in.")
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(11, 44)
        Me.CheckBox2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(266, 19)
        Me.CheckBox2.TabIndex = 1
        Me.CheckBox2.Text = "Make User Enter Username While Logging On"
        Me.ToolTip12.SetToolTip(Me.CheckBox2, "This option makes user enter password as well as username to log in ")
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(11, 21)
        Me.CheckBox1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(285, 19)
        Me.CheckBox1.TabIndex = 0
        Me.CheckBox1.Text = "Display Last Logon Information On Logon Screen"
        Me.ToolTip12.SetToolTip(Me.CheckBox1, "This option shows all the information about when someone last logged in the PC")
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Security
        '
        Me.Security.Controls.Add(Me.GroupBox9)
        Me.Security.Controls.Add(Me.GroupBox11)
        Me.Security.Controls.Add(Me.GroupBox4)
        Me.Security.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Security.Location = New System.Drawing.Point(4, 24)
        Me.Security.Margin = New System.Windows.Forms.Padding(2)
        Me.Security.Name = "Security"
        Me.Security.Size = New System.Drawing.Size(669, 487)
        Me.Security.TabIndex = 5
        Me.Security.Text = "Security Settings"
        Me.Security.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.disablewinstore)
        Me.GroupBox9.Controls.Add(Me.disableaddfeatures)
        Me.GroupBox9.Controls.Add(Me.disablewinmobilitycenter)
        Me.GroupBox9.Controls.Add(Me.disableautorestartaf)
        Me.GroupBox9.Controls.Add(Me.removecomplete)
        Me.GroupBox9.Controls.Add(Me.disablewinupdates)
        Me.GroupBox9.Controls.Add(Me.disablewinsoundrecorder)
        Me.GroupBox9.Controls.Add(Me.disablewinscripthost)
        Me.GroupBox9.Controls.Add(Me.disablewinerrorreporting)
        Me.GroupBox9.Controls.Add(Me.disablewinmediacenter)
        Me.GroupBox9.Location = New System.Drawing.Point(9, 333)
        Me.GroupBox9.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox9.Size = New System.Drawing.Size(654, 144)
        Me.GroupBox9.TabIndex = 2
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Windows"
        '
        'disablewinstore
        '
        Me.disablewinstore.AutoSize = True
        Me.disablewinstore.Location = New System.Drawing.Point(386, 70)
        Me.disablewinstore.Margin = New System.Windows.Forms.Padding(2)
        Me.disablewinstore.Name = "disablewinstore"
        Me.disablewinstore.Size = New System.Drawing.Size(146, 19)
        Me.disablewinstore.TabIndex = 10
        Me.disablewinstore.Text = "Disable Windows Store"
        Me.ToolTip12.SetToolTip(Me.disablewinstore, "This will simply disable access to Windows Store.")
        Me.disablewinstore.UseVisualStyleBackColor = True
        '
        'disableaddfeatures
        '
        Me.disableaddfeatures.AutoSize = True
        Me.disableaddfeatures.Location = New System.Drawing.Point(386, 47)
        Me.disableaddfeatures.Margin = New System.Windows.Forms.Padding(2)
        Me.disableaddfeatures.Name = "disableaddfeatures"
        Me.disableaddfeatures.Size = New System.Drawing.Size(224, 19)
        Me.disableaddfeatures.TabIndex = 10
        Me.disableaddfeatures.Text = "Disable ""Add Features To Windows 8"""
        Me.ToolTip12.SetToolTip(Me.disableaddfeatures, "It will disable the same option present in Control Panel")
        Me.disableaddfeatures.UseVisualStyleBackColor = True
        '
        'disablewinmobilitycenter
        '
        Me.disablewinmobilitycenter.AutoSize = True
        Me.disablewinmobilitycenter.Location = New System.Drawing.Point(386, 24)
        Me.disablewinmobilitycenter.Margin = New System.Windows.Forms.Padding(2)
        Me.disablewinmobilitycenter.Name = "disablewinmobilitycenter"
        Me.disablewinmobilitycenter.Size = New System.Drawing.Size(201, 19)
        Me.disablewinmobilitycenter.TabIndex = 10
        Me.disablewinmobilitycenter.Text = "Disable Windows Mobility Center"
        Me.ToolTip12.SetToolTip(Me.disablewinmobilitycenter, "This will simply disable access to Windows Mobility Center.")
        Me.disablewinmobilitycenter.UseVisualStyleBackColor = True
        '
        'disableautorestartaf
        '
        Me.disableautorestartaf.AutoSize = True
        Me.disableautorestartaf.Location = New System.Drawing.Point(14, 116)
        Me.disableautorestartaf.Margin = New System.Windows.Forms.Padding(2)
        Me.disableautorestartaf.Name = "disableautorestartaf"
        Me.disableautorestartaf.Size = New System.Drawing.Size(295, 19)
        Me.disableautorestartaf.TabIndex = 10
        Me.disableautorestartaf.Text = "Disable Automatic Restart After Windows Updating"
        Me.ToolTip12.SetToolTip(Me.disableautorestartaf, "Windows often adds a timer of about 10 minutes for installing updates by rebooting" &
        " Windows. This tweak will help disabling that automatic restarting.")
        Me.disableautorestartaf.UseVisualStyleBackColor = True
        '
        'removecomplete
        '
        Me.removecomplete.AutoSize = True
        Me.removecomplete.Location = New System.Drawing.Point(386, 93)
        Me.removecomplete.Margin = New System.Windows.Forms.Padding(2)
        Me.removecomplete.Name = "removecomplete"
        Me.removecomplete.Size = New System.Drawing.Size(271, 19)
        Me.removecomplete.TabIndex = 10
        Me.removecomplete.Text = "Remove complete access to Windows Updates"
        Me.ToolTip12.SetToolTip(Me.removecomplete, "This will remove access to all Windows Update features.")
        Me.removecomplete.UseVisualStyleBackColor = True
        '
        'disablewinupdates
        '
        Me.disablewinupdates.AutoSize = True
        Me.disablewinupdates.Location = New System.Drawing.Point(14, 93)
        Me.disablewinupdates.Margin = New System.Windows.Forms.Padding(2)
        Me.disablewinupdates.Name = "disablewinupdates"
        Me.disablewinupdates.Size = New System.Drawing.Size(162, 19)
        Me.disablewinupdates.TabIndex = 10
        Me.disablewinupdates.Text = "Disable Windows Updates"
        Me.ToolTip12.SetToolTip(Me.disablewinupdates, "It will simply disables all the functioning of Windows Updates.")
        Me.disablewinupdates.UseVisualStyleBackColor = True
        '
        'disablewinsoundrecorder
        '
        Me.disablewinsoundrecorder.AutoSize = True
        Me.disablewinsoundrecorder.Location = New System.Drawing.Point(14, 70)
        Me.disablewinsoundrecorder.Margin = New System.Windows.Forms.Padding(2)
        Me.disablewinsoundrecorder.Name = "disablewinsoundrecorder"
        Me.disablewinsoundrecorder.Size = New System.Drawing.Size(203, 19)
        Me.disablewinsoundrecorder.TabIndex = 10
        Me.disablewinsoundrecorder.Text = "Disable Windows Sound Recorder"
        Me.ToolTip12.SetToolTip(Me.disablewinsoundrecorder, "This will simply disable access to Windows Sound Recorder.")
        Me.disablewinsoundrecorder.UseVisualStyleBackColor = True
        '
        'disablewinscripthost
        '
        Me.disablewinscripthost.AutoSize = True
        Me.disablewinscripthost.Location = New System.Drawing.Point(386, 116)
        Me.disablewinscripthost.Margin = New System.Windows.Forms.Padding(2)
        Me.disablewinscripthost.Name = "disablewinscripthost"
        Me.disablewinscripthost.Size = New System.Drawing.Size(262, 19)
        Me.disablewinscripthost.TabIndex = 10
        Me.disablewinscripthost.Text = "Disable Windows Media Player Auto Updates"
        Me.ToolTip12.SetToolTip(Me.disablewinscripthost, "It will prevent Windows Media Player from automatically updating via internet.")
        Me.disablewinscripthost.UseVisualStyleBackColor = True
        '
        'disablewinerrorreporting
        '
        Me.disablewinerrorreporting.AutoSize = True
        Me.disablewinerrorreporting.Location = New System.Drawing.Point(14, 47)
        Me.disablewinerrorreporting.Margin = New System.Windows.Forms.Padding(2)
        Me.disablewinerrorreporting.Name = "disablewinerrorreporting"
        Me.disablewinerrorreporting.Size = New System.Drawing.Size(199, 19)
        Me.disablewinerrorreporting.TabIndex = 10
        Me.disablewinerrorreporting.Text = "Disable Windows Error Reporting"
        Me.ToolTip12.SetToolTip(Me.disablewinerrorreporting, "This will simply disable Windows Error Reporting.")
        Me.disablewinerrorreporting.UseVisualStyleBackColor = True
        '
        'disablewinmediacenter
        '
        Me.disablewinmediacenter.AutoSize = True
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub

End Class
